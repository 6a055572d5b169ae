' Drives a cash-handling machine through a Java connector process that this class launches and
' then reaches over TCP, with a text protocol in which each request and reply is a list of fields
' separated by '#'. Every command passes through _ComandoEnviarInterno, which holds one lock for
' the whole request and reply, so only one command is ever in flight. The public HAL overrides
' turn sales, payouts, stacker moves and counts into short command sequences, such as B, then BB,
' J and RR for a deposit. During a deposit a background thread polls the inserted amount, and
' _ComandoEnviar stops that thread before any other command is sent.
Imports System.Net.Sockets
Imports Traducs.Traducs

Public Class HAL_CashPhenix
    Inherits HAL_CajonAutomatico

    Private Servidor As String
    Private Puerto As Integer
    Private PathConnectorExe As String

    ''' <summary>
    ''' The client and its stream are created only in the constructor, and only when the connector
    ''' jar exists; otherwise they stay Nothing and every command returns ERR:BDP_FATAL.
    ''' </summary>
    Private ClienteTCP As TcpClient
    Private Canal As NetworkStream
    Private VersionDriver As String


    ''' <summary>
    ''' Outgoing frame buffer of 10001 bytes (VB bounds are inclusive), reused by each command;
    ''' SendLength is the number of bytes currently in the frame.
    ''' </summary>
    Private SendBuffer(10000) As Byte
    Private SendLength As Integer
    ''' <summary>
    ''' Lock object that serialises commands between the UI thread and the deposit-polling thread.
    ''' </summary>
    Private ReadOnly mObjetoBloqueoEnviarComando As Object = New Object
    Private mEsperandoRespuesta As Boolean 'Un comando espera respuesta en este momento
    ''' <summary>
    ''' Time to wait for the command lock; after it runs out the command gets ERR:BDP, which the
    ''' busy loop retries after one second.
    ''' </summary>
    Private ReadOnly mMilisegundosTimeoutBloqueo As Integer = 500
    ''' <summary>
    ''' 10 ^ decimals, used to turn the machine's integer amounts into currency; with 2 decimals it
    ''' is 100, so 1250 becomes 12.50.
    ''' </summary>
    Private ReadOnly DivisorDecimales As Decimal
    ''' <summary>
    ''' True while the deposit poller should keep running; clearing it is the poller's stop signal.
    ''' </summary>
    Private mEventoDepositStatus As Boolean
    ''' <summary>
    ''' Set by the poller in its Finally, so _EventosKill knows that the thread has left its loop
    ''' and released the command lock.
    ''' </summary>
    Private mEventoDepositStatusFinalizado As Boolean
    Private mHiloDepositStatus As Threading.Thread
    ''' <summary>
    ''' Last cumulative amount reported by Q, in integer units; an event is raised only when a new
    ''' reading is larger than this value.
    ''' </summary>
    Private mUltimoValorDeposit As Integer
    Private mEventoDispenseStatus As Boolean
    Private mHiloDispenseStatus As Threading.Thread
    Private mCantidadPagada As Decimal
    Private mCantidadPorPagar As Decimal
    ''' <summary>
    ''' Per-wait timeout in milliseconds (20 s) for ordinary commands; it bounds each wait for a
    ''' reply, not a whole busy-retry loop.
    ''' </summary>
    Private msTimeOut As Integer = 20000
    ''' <summary>
    ''' 1800000 ms is 30 minutes; it is used for the two attempts of the initialisation command I.
    ''' </summary>
    Private msTimeOutInicial1 As Integer = 1800000
    Private msTimeOutInicial2 As Integer = 1800000


    ''' <summary>
    ''' Sent as the screen-mode field of interactive commands (P, U, S, V, G, 1).
    ''' </summary>
    Private ReadOnly mPantallaPrimerPlano As String = "1"
    Private ReadOnly mPantallaSinVisualizacion As String = "2"

    Private ReadOnly mVerPantallaPago As String = "0"

    Private CashPhenixProcess As Process

    ''' <summary>
    ''' Deposit mode chosen in EntradaDineroIniciar and read again in EntradaDineroFinalizar to
    ''' decide which amount to charge.
    ''' </summary>
    Private EntradaCashPhenix As TipoEntradaDinero

    ''' <summary>
    ''' Deposit modes: the first sends the real amount to charge with B, and the other two send the
    ''' fixed COBRO values set in _Cmd17_InicializaAdmisionComandoB.
    ''' </summary>
    Public Enum TipoEntradaDinero
        CobroOptimizado
        CargaSoloReciclables
        CargaReciclables_y_NoReciclables
    End Enum
    ''' <summary>
    ''' Builds the driver in a fixed order: it reads the connection settings with defaults, launches
    ''' the connector, connects, enables the machine and loads the denominations. Any failure is
    ''' stored in ErrorCreacionDispositivo, and when that is not empty the device ends up inactive
    ''' and its resources are released.
    ''' </summary>
    Sub New(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas As DataRow())
        MyBase.New(nDecimales, drCajonAutomatico)
        DivisorDecimales = 10 ^ nDecimales
        MyBase.mAdmiteBackOffice = True
        FormEspera.MostrarMensaje(String.Format(Traduc(19487), "CASHPHENIX"))
        Try
            If drCajonAutomatico IsNot Nothing Then
                ' These DataRow conversions happen inside the Try, so a missing column or a value
                ' that cannot be converted lands in the generic creation error.
                Servidor = drCajonAutomatico("CashPhenixIP")
                Puerto = drCajonAutomatico("CashPhenixPort")
                PathConnectorExe = drCajonAutomatico("CashPhenixPath")
            End If
            If Servidor Is Nothing OrElse Servidor = "" Then
                Servidor = "127.0.0.1"
            End If
            If Puerto = 0 Then
                Puerto = 9090
            End If
            If PathConnectorExe Is Nothing OrElse PathConnectorExe = "" Then
                PathConnectorExe = "C:\Securecash\SCServer.jar"
            End If

            ' Without the jar nothing is launched or connected, and the device is reported as not
            ' found through message 19514.
            If My.Computer.FileSystem.FileExists(PathConnectorExe) Then
                Dim Parametros = String.Format("-jar ""{0}""", PathConnectorExe)
                Dim processStartInfo As ProcessStartInfo = New ProcessStartInfo("java", Parametros)
                processStartInfo.CreateNoWindow = True
                processStartInfo.WindowStyle = ProcessWindowStyle.Hidden
                processStartInfo.WorkingDirectory = My.Computer.FileSystem.GetParentPath(PathConnectorExe)
                processStartInfo.UseShellExecute = True
                CashPhenixProcess = Process.Start(processStartInfo)
                ' The connector needs time before it listens, so the connection is retried until msTimeOut.
                Dim LimiteConexion = DateTime.Now.AddMilliseconds(msTimeOut)
                Do
                    Try
                        ' A SocketException is retried once a second; after the 20 s deadline it
                        ' is rethrown and caught below as a creation error.
                        ClienteTCP = New TcpClient(Servidor, Puerto)
                    Catch exConexion As SocketException
                        If DateTime.Now >= LimiteConexion Then Throw
                        _Wait(1000, Function() False)
                    End Try
                Loop While ClienteTCP Is Nothing
                Canal = ClienteTCP.GetStream()
            Else
                Me.ErrorCreacionDispositivo = String.Format(Traduc(19514), "CASHPHENIX")
            End If

        Catch ex As Exception
            Me.ErrorCreacionDispositivo = String.Format(Traduc(19489), "CASHPHENIX", ex.Message)
        End Try

        ' Enabling runs only if connecting succeeded, and loading the denominations runs only if
        ' enabling left the device active, because both send commands.
        If ErrorCreacionDispositivo = "" Then
            ErrorCreacionDispositivo = Habilitar(True)
            If mActivo Then
                Me.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                ConfiguraConjuntoMonedasEnHardware()
            End If
        End If

        If ErrorCreacionDispositivo = "" Then
            Me.mActivo = True
        Else
            Me.mActivo = False
            Me.LiberarRecursos()
        End If

        FormEspera.Ocultar()
    End Sub

    ''' <summary>
    ''' True marks the accounting as stale and initialises the machine; the base class is told
    ''' whether that worked, and a failure gives a translated message. False sends E. An exception
    ''' disables the base and returns its message, and an empty string means success.
    ''' </summary>
    Public Overrides Function Habilitar(b As Boolean) As String
        Try
            If b Then
                Contabilidad_DebeActualizarse = True
                Dim HaArrancado = _Cmd01_InicializarMaquina()
                MyBase.Habilitar(HaArrancado)
                If HaArrancado Then
                Else
                    Return String.Format(Traduc(19455), "CASHPHENIX")
                End If
            Else
                _Cmd04_Finalizar()
                MyBase.Habilitar(False)
            End If
        Catch ex As Exception
            MyBase.Habilitar(False)
            Return ex.Message
        End Try

        Return ""
    End Function


    ''' <summary>
    ''' Reads the accounting with Y and creates one denomination for each new value it reports
    ''' before the base setup runs. Reply field 1 is the recycler storage and field 2 the stacker;
    ''' each is split on ';' into a coin group at index 0 and a note group at index 1.
    ''' </summary>
    Public Overrides Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas As DataRow())
        Dim sContabilidadInicial = _Cmd16_PedirContabilidad()
        If _EsError(sContabilidadInicial(0)) OrElse sContabilidadInicial.GetUpperBound(0) < 2 Then
            ErrorCreacionDispositivo = "ERROR AL LEER LA CONTABILIDAD INICIAL"
            Exit Sub
        End If

        Dim RecicladoralmacenInicial = sContabilidadInicial(1).Split({";"}, StringSplitOptions.RemoveEmptyEntries)
        Dim RecicladorStackerInicial = sContabilidadInicial(2).Split({";"}, StringSplitOptions.RemoveEmptyEntries)

        _ProcesaInicioContabilidadPorGrupo(RecicladoralmacenInicial(0), True, False, False)
        _ProcesaInicioContabilidadPorGrupo(RecicladoralmacenInicial(1), False, True, False)
        _ProcesaInicioContabilidadPorGrupo(RecicladorStackerInicial(0), True, False, True)
        _ProcesaInicioContabilidadPorGrupo(RecicladorStackerInicial(1), False, True, True)

        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
    End Sub

    ''' <summary>
    ''' Parses a group such as "500:3,1000:2" into (denomination / DivisorDecimales, units); with 2
    ''' decimals that gives 5.00 x 3 and 10.00 x 2. Values already in the list and zero
    ''' denominations are skipped, so only new denominations are added, each with its initial count
    ''' and its coin or note kind.
    ''' </summary>
    Private Sub _ProcesaInicioContabilidadPorGrupo(sCadena As String, EsMoneda As Boolean, EsBillete As Boolean, EsStacker As Boolean)
        Dim MonedaBusaca As Boolean
        Dim Grupo = sCadena.Split({","}, StringSplitOptions.RemoveEmptyEntries)
        Dim sLinea As String
        Dim BDP As String()
        Dim i As Integer

        Dim Denominacion As Decimal
        Dim Cantidad As Integer

        For i = 0 To Grupo.Length - 1
            sLinea = Grupo(i)
            BDP = sLinea.Split({":"}, StringSplitOptions.RemoveEmptyEntries)
            Denominacion = CDec(BDP(0)) / Me.DivisorDecimales
            Cantidad = CInt(BDP(1))

            If Denominacion = 0 Then
                Continue For
            End If

            MonedaBusaca = False
            For Each DI In ConjuntoDinero.ListaDinero
                If DI.ValorDecimal = Denominacion Then
                    MonedaBusaca = True
                    Exit For
                End If
            Next
            If MonedaBusaca = True Then
                Continue For
            End If

            'NUEVA DENOMINACION, LA ANYADIMOS
            Dim DineroAnyadir = ConjuntoDinero.AddDecimal(Denominacion)

            If EsStacker = False Then
                DineroAnyadir.TotalAlmacenUds += Cantidad
            Else
                DineroAnyadir.TotalStackerUds += Cantidad
            End If

            DineroAnyadir.EsMoneda = EsMoneda
            DineroAnyadir.EsBillete = EsBillete

            ' The payable and acceptable flags are set only for the values listed here; any other
            ' denomination keeps the flags that AddDecimal gave it.
            Select Case Denominacion
                Case 0.01

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = False

                Case 0.02

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True

                Case 0.05

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True

                Case 0.1

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True

                Case 0.2

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 0.5

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 1

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 2

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 5

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 10

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 20

                    DineroAnyadir.Pagable = True
                    DineroAnyadir.Cobrable = True
                Case 50

                    DineroAnyadir.Pagable = False
                    DineroAnyadir.Cobrable = True
                Case 100

                    DineroAnyadir.Pagable = False
                    DineroAnyadir.Cobrable = True
                Case 200

                    DineroAnyadir.Pagable = False
                    DineroAnyadir.Cobrable = True
                Case 500

                    DineroAnyadir.Pagable = False
                    DineroAnyadir.Cobrable = True

            End Select

        Next

    End Sub

    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()
        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub

    ''' <summary>
    ''' Recomputes every denomination's storage, stacker and total units from a fresh Y reply, but
    ''' only when the device is active and the accounting is marked stale.
    ''' </summary>
    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)

        If mActivo = False Or Contabilidad_DebeActualizarse = False Then
            Exit Sub
        End If

        ' Counts are zeroed before the query, so if the reply is an error or too short the method
        ' exits and leaves them at zero, without calling Contabilidad_RealizadaOK.
        For Each m In ConjuntoDinero.ListaDinero
            m.TotalAlmacenUds = 0
            m.TotalStackerUds = 0
            m.TotalUds = 0
        Next

        Dim ContabilidadCadena = _Cmd16_PedirContabilidad()
        If _EsError(ContabilidadCadena(0)) OrElse ContabilidadCadena.GetUpperBound(0) < 2 Then
            Exit Sub
        End If

        Dim RecicladoralmacenCadena = ContabilidadCadena(1).Split({";"}, StringSplitOptions.RemoveEmptyEntries)
        Dim RecicladorStackerCadena = ContabilidadCadena(2).Split({";"}, StringSplitOptions.RemoveEmptyEntries)

        _ProcesaContabilidadPorGrupo(RecicladoralmacenCadena(0), False)
        _ProcesaContabilidadPorGrupo(RecicladoralmacenCadena(1), False)
        _ProcesaContabilidadPorGrupo(RecicladorStackerCadena(0), True)
        _ProcesaContabilidadPorGrupo(RecicladorStackerCadena(1), True)

        Contabilidad_RealizadaOK()

    End Sub

    ''' <summary>
    ''' Adds the "value:units" pairs of one group to matching denominations; values that are not in
    ''' the list are ignored, and TotalUds gathers both storage and stacker.
    ''' </summary>
    Private Sub _ProcesaContabilidadPorGrupo(sCadena As String, EsStacker As Boolean)
        Dim Grupo = sCadena.Split({","}, StringSplitOptions.RemoveEmptyEntries)
        Dim sLinea As String
        Dim BDP As String()
        Dim i As Integer

        Dim Denominacion As Decimal
        Dim Cantidad As Integer

        For i = 0 To Grupo.Length - 1
            sLinea = Grupo(i)
            BDP = sLinea.Split({":"}, StringSplitOptions.RemoveEmptyEntries)
            Denominacion = CDec(BDP(0)) / Me.DivisorDecimales
            Cantidad = CInt(BDP(1))

            If Denominacion = 0 Then
                Continue For
            End If

            For Each DD In ConjuntoDinero.ListaDinero
                If DD.ValorDecimal = Denominacion Then
                    If EsStacker = False Then
                        DD.TotalAlmacenUds += Cantidad
                    Else
                        DD.TotalStackerUds += Cantidad
                    End If
                    DD.TotalUds += Cantidad

                End If
            Next
        Next
    End Sub

    Public Overrides Function ExisteRecargaInterna() As Boolean
        Return False
    End Function

    Public Overrides Function ExisteRecargaInternaConGUIpropio() As Boolean
        Return False
    End Function

    Public Overrides Function ExisteCobroVirtualCentimos() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Runs an empty optimised deposit: it opens one with amount 0, reassigns the charge to 0 and
    ''' closes it. All three commands are sent even when an earlier one fails, and any failure gives
    ''' message 22624.
    ''' </summary>
    Public Overrides Function ProcesoLimpieza() As String


        Dim bOk As Boolean = _Cmd17_InicializaAdmisionComandoB(TipoEntradaDinero.CobroOptimizado, 0D)
        Dim bOk_Cambio As Boolean = _Cmd28_ReasignarImporteCobrar(0D)
        Dim bOk_Fin As Boolean = _Cmd19_FinalizarAdmision()

        If bOk = False OrElse bOk_Cambio = False OrElse bOk_Fin = False Then
            Return Traduc(22624)
        Else
            Return ""
        End If

    End Function


    ''' <summary>
    ''' Sends F with parameter 2 and ignores the reply.
    ''' </summary>
    Public Overrides Sub HayCierreDia()
        _ComandoEnviar("F", "2")
    End Sub

    ''' <summary>
    ''' Resets the automatic change, lets the base record the target, clears earlier entries and
    ''' opens an acceptance with B in the mode chosen below. On success it starts the deposit
    ''' poller, which raises one event each time the inserted total grows.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String

        If mActivo = False Then
            Return Traduc(4010)
        End If

        mEventoTotalCambioAutomatico = 0

        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        'BORRAR ENTRADAS ANTERIORES
        Dim sError = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If sError <> "" Then Return sError

        Try

            ' Mode choice: the accounting utility uses only recyclables; automatic acceptance with
            ' a positive total uses an optimised charge of that total; every other case, including
            ' a total of 0, uses recyclables and non-recyclables.
            If Origen = OrigenTransaccion.UtilidadContabilidad Then
                EntradaCashPhenix = TipoEntradaDinero.CargaSoloReciclables

            ElseIf Me.mModoCobro = TipoModoCobro.AceptaAutomatico And TotalDeseado > 0 Then
                EntradaCashPhenix = TipoEntradaDinero.CobroOptimizado
            Else
                EntradaCashPhenix = TipoEntradaDinero.CargaReciclables_y_NoReciclables
            End If

            If _Cmd17_InicializaAdmisionComandoB(EntradaCashPhenix, TotalDeseado) Then
                _EventosArrancarDepositStatus()
                Return ""
            End If

            Return "ERROR BEGIN DEPOSIT"
        Catch ex As Exception
            Return Traduc(4094)
        End Try

    End Function


    ''' <summary>
    ''' Stops the poller first so that it no longer holds the command lock, and marks the accounting
    ''' stale. It then fixes the final charge with BB, closes with J and reads the change with RR; a
    ''' cancel charges 0 instead.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String

        If mActivo = False Then Return Traduc(4010)

        _EventosKill()

        Contabilidad_DebeActualizarse = True

        Try
            If HeCancelado = False Then


                If EntradaCashPhenix = TipoEntradaDinero.CobroOptimizado Then


                    ' In optimised mode the charge is capped at the target: with 10.00 wanted and
                    ' 7.00 entered it sends 7.00, and with 12.00 entered it sends 10.00.
                    If mEventoTotalEntrado < mEventoTotalDeseado Then
                        _Cmd28_ReasignarImporteCobrar(mEventoTotalEntrado)
                    ElseIf mEventoTotalEntrado >= mEventoTotalDeseado Then
                        _Cmd28_ReasignarImporteCobrar(mEventoTotalDeseado)
                    End If

                Else
                    _Cmd28_ReasignarImporteCobrar(mEventoTotalEntrado)
                End If


                If Not _Cmd19_FinalizarAdmision() Then
                    Return Traduc(22625)
                End If

                Dim _ImporteIntroducido As Integer
                Dim _ImporteCobrado As Integer
                Dim _ImporteCambio As Integer

                ' RR field 3 is the change in integer units, converted back to currency for
                ' mEventoTotalCambioAutomatico.
                If _Cmd27_ObtenerResultadoOperacion(_ImporteIntroducido, _ImporteCobrado, _ImporteCambio) = True Then
                    mEventoTotalCambioAutomatico = ConjuntoDinero.IntegerToDecimal(_ImporteCambio)
                End If

            Else

                ' A cancel reassigns the charge to 0 before closing, and both commands are sent
                ' even if the first fails.
                Dim bOk_Cambio As Boolean = _Cmd28_ReasignarImporteCobrar(0D)
                Dim bOk_Fin As Boolean = _Cmd19_FinalizarAdmision()

                If bOk_Cambio = False OrElse bOk_Fin = False Then
                    Return Traduc(22626)
                End If
            End If
        Catch ex As Exception
            Return Traduc(4094)
        End Try


        Return ""
    End Function

    Public Overrides Function ExistePagoConGUIpropio() As Boolean
        Return False
    End Function

    'Metodos directos de pago del HAL
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String

        Try


            Dim CantidadEntera = ConjuntoDinero.DecimalToInteger(Cantidad)
            mCantidadPagada = 0
            mCantidadPorPagar = CDec(CantidadEntera)
            If Not _Cmd14_Dispensar(CantidadEntera, CambiosAnyadidos) Then
                Contabilidad_DebeActualizarse = True
                Return Traduc(4094)
            End If


        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True

        Return ""

    End Function

    'Metodos directos de pago del HAL     'DEVUELVE POR BILLETES
    Public Overrides Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion) As String

        Try
            _Cmd27_DispensarPorDenominacion(Mx, False)

        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True

        Return ""

    End Function

    Public Overrides Function Reiniciar() As String
        Return _Cmd25_Reset()
    End Function

    ''' <summary>
    ''' Sends K 1 and always returns an empty string, whatever the reply.
    ''' </summary>
    Public Overrides Function Contadores_a_cero() As String

        Contabilidad_DebeActualizarse = True

        _Cmd20_PonerCeroTodasMonedas()

        Return ""

    End Function

    ''' <summary>
    ''' Moves the denominations from ListaDineroToStack to the stacker with U and the stacker flag
    ''' on; an empty or missing list sends nothing and counts as success.
    ''' </summary>
    Public Overrides Function EnviarAlStacker() As String

        Dim s = ""

        Dim ConjuntoDineroStack = ConjuntoDinero.ListaDineroToStack

        If ConjuntoDineroStack Is Nothing OrElse ConjuntoDineroStack.Count = 0 Then
            Return ""
        End If

        If _Cmd27_DispensarPorDenominacion(ConjuntoDineroStack, True) Then
        Else
            Return String.Format(Traduc(19456), "STACKER")
        End If


        Return s

    End Function

    Protected Overrides Function EnviarAlStackerTodo() As String
        Return _Cmd22_Vaciado()
    End Function

    Public Overrides Function VaciarStacker() As String
        Return _Cmd09_VaciarStacker()
    End Function

    ''' <summary>
    ''' Opens the machine's back-office with G and returns its error code or an empty string; the
    ''' other tuple members are always False, 0 and 0.
    ''' </summary>
    Public Overrides Function BackOffice() As (String, Boolean, Decimal, Decimal)
        Dim eResu = _Cmd03_BackOffice()
        Return (eResu, False, 0, 0)
    End Function

#Region "Entrada de dinero"


    ''' <summary>
    ''' Stops the deposit poller and waits until it has really finished. It pumps UI messages while
    ''' waiting, and the poller's reply wait watches the same flag, so it ends within about 10 ms of
    ''' its current sleep. It does nothing when no poller is running.
    ''' </summary>
    Private Sub _EventosKill()
        If mEventoDepositStatus = True Then
            mEventoDepositStatus = False
            Try
                While Me.mEventoDepositStatusFinalizado = False
                    Threading.Thread.Sleep(10)
                    Application.DoEvents()
                End While
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The flags are set before the thread starts so the loop sees itself as running and
    ''' _EventosKill waits for it; the last value starts at 0 so the first positive reading raises
    ''' an event.
    ''' </summary>
    Private Sub _EventosArrancarDepositStatus()

        mUltimoValorDeposit = 0
        mEventoDepositStatus = True
        mEventoDepositStatusFinalizado = False
        mHiloDepositStatus = New Threading.Thread(AddressOf _EventosRutinaDepositStatus)
        mHiloDepositStatus.Start()

    End Sub

    ''' <summary>
    ''' Polls Q about every 200 ms and raises the entry event with the cumulative inserted amount,
    ''' e.g. 1250 / 100 = 12.50. It calls _Cmd18 directly, not _ComandoEnviar, because
    ''' _ComandoEnviar runs _EventosKill, which on this thread would wait for its own end.
    ''' </summary>
    Private Sub _EventosRutinaDepositStatus()

        Dim FuncionProcesoCancelado = Function() (Not mEventoDepositStatus)

        Try
            While FuncionProcesoCancelado() = False
                Dim _ValorEntradaPulso = _Cmd18_VerImporteAdmitido(FuncionProcesoCancelado)

                ' An error reading returns 0, which is never larger than the last value, so failed
                ' polls raise no event and do not reset the baseline.
                If _ValorEntradaPulso > mUltimoValorDeposit Then
                    zLanzarHayEntradaDinero(_ValorEntradaPulso / DivisorDecimales)
                    mUltimoValorDeposit = _ValorEntradaPulso
                End If
                _Wait(200, FuncionProcesoCancelado)
            End While
        Catch ex As Exception

        Finally
            ' Set in the Finally so that _EventosKill is released even when the loop ends with an
            ' exception.
            mEventoDepositStatusFinalizado = True
        End Try

    End Sub

#End Region



#Region "COMANDOS PROTOCOLO"


    Private Function _Cmd01_InicializarMaquina() As Boolean

        Dim sRes = _ComandoEnviarInterno(msTimeOutInicial1, "I")
        If sRes(0) = "0" Then
            VersionDriver = sRes(1)
            Return True
        End If

        _Cmd04_Finalizar()

        sRes = _ComandoEnviarInterno(msTimeOutInicial2, "I")
        If _EsError(sRes(0)) Then
            Return False
        Else
            VersionDriver = sRes(1)
            Return True
        End If

    End Function


    Private Function _Cmd03_BackOffice() As String

        Dim DEPOSIT_PROCESS_ON = _BoolToString(True)
        Dim TRANSACCION_DATA_ON = _BoolToString(True)
        Dim BA_ON = _BoolToString(True)
        Dim DEPOSIT_STATUS_ON = _BoolToString(True)
        Dim DISPENSE_PROCESS_ON = _BoolToString(True)
        Dim TICKET_PRINT_ON = _BoolToString(True)
        Dim BA_PRINT_ON = _BoolToString(True)
        Dim TOTAL_CASH_ON = _BoolToString(True)
        Dim CREDIT_STATUS_ON = _BoolToString(True)
        Dim COIN_RECYCLE_ON = _BoolToString(True)
        Dim DEPOSIT_LEVEL_ON = _BoolToString(True)
        Dim PROCESS_SCREEN = mPantallaPrimerPlano
        Dim SEC_DISPENSE_ENABLED = _BoolToString(True)

        ' Sent without a timeout because the command runs a session on the machine; the twelve
        ' flags are all "1", and the screen field is the foreground mode.
        Dim sRes = _ComandoEnviarSinTimeout("G", DEPOSIT_PROCESS_ON, TRANSACCION_DATA_ON, BA_ON, DEPOSIT_STATUS_ON, DISPENSE_PROCESS_ON, TICKET_PRINT_ON, BA_PRINT_ON, TOTAL_CASH_ON, CREDIT_STATUS_ON, COIN_RECYCLE_ON, DEPOSIT_LEVEL_ON, PROCESS_SCREEN, SEC_DISPENSE_ENABLED)

        If _EsError(sRes(0)) Then
            Return sRes(0)
        Else
            Return ""
        End If

    End Function

    Private Function _Cmd04_Finalizar() As Boolean
        Dim sRes = _ComandoEnviar("E")
        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Function _Cmd05_EstadoMaquina() As Boolean

        Dim sRes = _ComandoEnviar("D", "0")
        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If

    End Function


    Private Function _Cmd07_RecargaCentimos(ByRef CantidadRecargada As Decimal) As String

        CantidadRecargada = 0
        Dim PantallaPrimerPlano = mPantallaPrimerPlano
        Dim sRespuesta = _ComandoEnviarSinTimeout("1", PantallaPrimerPlano)
        If _EsError(sRespuesta(0)) Then
            Return sRespuesta(0)
        End If
        CantidadRecargada = CDec(sRespuesta(1)) * DivisorDecimales


        Return ""
    End Function

    Private Function _Cmd09_VaciarStacker() As String
        Dim sRespuesta() As String

        Dim PantallaPrimerPlano = mPantallaPrimerPlano
        sRespuesta = _ComandoEnviarSinTimeout("S", PantallaPrimerPlano)

        If _EsError(sRespuesta(0)) Then
            Return sRespuesta(0)
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Sends P with the amount in integer units, the foreground screen, pay-screen "0" and
    ''' interactive "0". Reply field 2, when present, is divided by FactorConversionMoneda. Empty
    ''' reply fields are dropped by the split, so the index counts only non-empty fields.
    ''' </summary>
    Private Function _Cmd14_Dispensar(CantidadEntera As Integer, ByRef CambiosAnyadidos As Decimal) As Boolean
        Dim sCantidad As String = CantidadEntera.ToString()
        Dim PantallaPrimerPlano = mPantallaPrimerPlano
        Dim VerPantallaPago = mVerPantallaPago
        Dim Interactivo = "0"
        Dim sRespuesta() As String = _ComandoEnviarSinTimeout("P", sCantidad, PantallaPrimerPlano, VerPantallaPago, Interactivo)

        Try
            If sRespuesta.GetUpperBound(0) >= 2 Then
                CambiosAnyadidos = CDec(sRespuesta(2)) / ClsDineroCajonAutomatico.FactorConversionMoneda
            End If
        Catch ex As Exception
            CambiosAnyadidos = 0D
        End Try


        If _EsError(sRespuesta(0)) Then
            Return False
        Else
            Return True
        End If

    End Function


    ' CODE U
    ' Dispense Notes by denomination and quantity
    ' @[DATA ...]@[SEP]@[Data1]@|@[Data2]@@[SEP]@[DATA ...]@[SEP]@[Data]@|@[DATA]@@[SEP]@[SEND_STACKER]@[SEP]@[SCREEN]@[SEP]@[DISPLAY"

    Private Function _Cmd27_DispensarPorDenominacion(Mx As List(Of ClsDineroCajonAutomatico), EnviarBilletesStacker As Boolean) As Boolean

        Dim sCantidad = ""
        Dim sMonedas = ""


        For Each M In Mx
            Dim s = M.ValorInteger & ":" & M.TotalUds
            If M.EsMoneda Then
                If sMonedas <> "" Then sMonedas &= ","
                sMonedas &= s
            Else
                If sCantidad <> "" Then sCantidad &= ","
                sCantidad &= s
            End If
        Next

        If sCantidad <> "" Then
            sMonedas &= ";" & sCantidad
        End If

        Dim Data = sMonedas
        Dim sEnviarBilletesStacker As String = "0"
        Dim PantallaPrimerPlano = mPantallaPrimerPlano
        Dim VerPantallaPago = mVerPantallaPago


        If EnviarBilletesStacker Then
            sEnviarBilletesStacker = "1"
        End If

        Dim sRespuesta() As String = _ComandoEnviarSinTimeout("U", Data, sEnviarBilletesStacker, PantallaPrimerPlano, VerPantallaPago)

        If _EsError(sRespuesta(0)) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Uses the busy-retry path directly, without stopping the deposit poller, so the accounting
    ''' can be read during construction and refreshes.
    ''' </summary>
    Private Function _Cmd16_PedirContabilidad() As String()

        Return _ComandoEnviarInternoControlEstadoBusy(Function() False, msTimeOut, "Y")

    End Function


    Private Function _Cmd17_InicializaAdmisionComandoB(tipo As TipoEntradaDinero, Optional ImporteCobrar As Decimal = 0) As Boolean
        'CODE B
        '@DATA]@@[SEP]@[MIN_NOTE]@[SEP]@[MIN_COIN]@[SEP]@[COBRO]@[SEP]@[REAL_CASH_TXN]@[SEP]@[CURR_NR]@[SEP]@[SCREEN]@[SEP]@[DISPLAY]@[SEP]

        'Description
        '@DATA] Transaction data
        'MIN_NOTE Minimum banknote value
        'MIN_COIN Minimum coin value(POR AHORA NO SE USA)
        'COBRO Amount to charge, this never can be larger than the deposited money, 99999999 unlimited.
        'REAL_CASH_TXN Real Cash(POR AHORA NO SE USA)
        ' If 0 the money inserted works as credit
        ' If 1 the money inserted is real cash
        'CURR_NR Curreny number index of the currency alloted to the 3ACR (POR AHORA NO SE USA)
        'START Index of the currency alloted to the 3ACR (POR AHORA NO SE USA)
        'SCREEN Screen mode(POR AHORA NO SE USA)
        ' Invisible screen
        ' Visible screen
        'DISPLAY Display mode(POR AHORA NO SE USA)
        ' Invisible display
        ' Visible display

        Dim TotalFinal As Integer = ConjuntoDinero.DecimalToInteger(ImporteCobrar)

        ' Only the two load modes override the amount; the optimised charge keeps ImporteCobrar
        ' converted to integer units.
        Select Case tipo
            Case TipoEntradaDinero.CargaSoloReciclables

                TotalFinal = 99999999

            Case TipoEntradaDinero.CargaReciclables_y_NoReciclables
                TotalFinal = 99999998
        End Select

        ' Frame sent: #B#0#0#<COBRO>#0#0#0#, with the minimum note and coin at 0 and the charge in
        ' the fourth field.
        Dim sRes = _ComandoEnviar("B", "0", "0", TotalFinal.ToString, "0", "0", "0")

        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If


    End Function

    Private Function _Cmd17_InicializaAdmisionComandoA() As Boolean

        Dim sRes = _ComandoEnviar("A", "2")

        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Reads the cumulative amount inserted in the current acceptance, in integer units, with no
    ''' busy retry; the cancel function ends the reply wait early when the poller is stopped.
    ''' </summary>
    Private Function _Cmd18_VerImporteAdmitido(CancelarProceso As Func(Of Boolean)) As Integer
        Dim sRes = _ComandoEnviarInterno(CancelarProceso, msTimeOut, "Q")

        If _EsError(sRes(0)) Then
            Return 0
        Else
            Return CInt(sRes(1))
        End If
    End Function

    ''' <summary>
    ''' Reassigns the amount to charge in the open acceptance, converted to integer units; 0 means
    ''' nothing is kept.
    ''' </summary>
    Private Function _Cmd28_ReasignarImporteCobrar(ImporteCobrar As Decimal) As Boolean

        Dim sRes = _ComandoEnviar("BB", ConjuntoDinero.DecimalToInteger(ImporteCobrar).ToString())

        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Function _Cmd19_FinalizarAdmision() As Boolean
        Dim sRes = _ComandoEnviar("J", "0")
        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If
    End Function


    Private Function _Cmd20_PonerCeroTodasMonedas() As Boolean
        Dim sRes = _ComandoEnviar("K", "1")
        If _EsError(sRes(0)) Then
            Return False
        Else
            Return True
        End If
    End Function


    Private Function _Cmd22_Vaciado() As String

        ' CODE V
        ' Emptying the machine
        ' @[SCREEN]@[SEP]@[DISPLAY]

        Dim sRespuesta() As String
        Dim PantallaPrimerPlano = mPantallaPrimerPlano
        Dim DisplayModeInvisible = "0"
        sRespuesta = _ComandoEnviarSinTimeout("V", PantallaPrimerPlano, DisplayModeInvisible)

        If _EsError(sRespuesta(0)) Then
            Return sRespuesta(0)
        End If

        Return ""

    End Function

    Private Function _Cmd25_Reset() As String
        Dim sRes = _ComandoEnviar("Z")
        If _EsError(sRes(0)) Then
            Return sRes(0)
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Sends RR and fills amount to charge, amount charged and change from reply fields 1 to 3. An
    ''' error status returns False with all three at 0, and a parse exception still returns True
    ''' with the values set so far.
    ''' </summary>
    Private Function _Cmd27_ObtenerResultadoOperacion(ByRef ImporteACobrar As Integer, ByRef ImporteCobrado As Integer, ByRef ImporteCambio As Integer) As Boolean
        ImporteACobrar = 0
        ImporteCobrado = 0
        ImporteCambio = 0

        Try
            Dim sRes = _ComandoEnviarInterno(msTimeOut, "RR")
            If _EsError(sRes(0)) Then
                Return False
            End If
            ImporteACobrar = CInt(sRes(1))
            ImporteCobrado = CInt(sRes(2))
            ImporteCambio = CInt(sRes(3))
        Catch ex As Exception

        End Try

        Return True
    End Function

#End Region

    ''' <summary>
    ''' A reply succeeds when its status field is exactly "0" or starts with "WR"; every other
    ''' status, including the ERR:BDP and ERR:BDP_FATAL markers made in this class, counts as an
    ''' error.
    ''' </summary>
    Private Function _EsError(sMensaje As String) As Boolean
        If sMensaje = "0" Then
            Return False
        ElseIf sMensaje.StartsWith("WR") Then
            Return False
        Else
            Return True
        End If
    End Function

    'Eliminaremos esta funcion cuando no existan protocolos con caracter # dentro del sMensaje, bienaventurado se pueda retirar, si no es asi
    'se produciria un exception y no sabriamos el error real que ha dado el Cide
    Private Function _CIntSeguro(ByVal s As String) As Integer
        If s Is Nothing OrElse s = "" Then
            Return 0
        End If

        Try
            Return CInt(s)
        Catch ex As Exception
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' Standard command path: it stops the deposit poller, since that thread would compete for the
    ''' lock, then sends with busy retry and waits up to 20 s for each reply.
    ''' </summary>
    Private Function _ComandoEnviar(Comando As String, ParamArray Parametros() As String) As String()
        _EventosKill()
        Return _ComandoEnviarInternoControlEstadoBusy(Function() False, msTimeOut, Comando, Parametros)


    End Function

    ''' <summary>
    ''' Same as _ComandoEnviar, but each reply wait is Integer.MaxValue ms, about 24.8 days, so
    ''' interactive commands wait until the machine answers.
    ''' </summary>
    Private Function _ComandoEnviarSinTimeout(Comando As String, ParamArray Parametros() As String) As String()
        _EventosKill()
        Return _ComandoEnviarInternoControlEstadoBusy(Function() False, Integer.MaxValue, Comando, Parametros)
    End Function


    ''' <summary>
    ''' Repeats the command every second while the reply is ER:BUSY or ERR:BDP. ERR:BDP with the
    ''' socket disconnected gives ERR:BDP_FATAL. The cancel function
    ''' only shortens each one-second pause. Any other reply, including ERR:BDP_FATAL, ends the
    ''' loop.
    ''' </summary>
    Private Function _ComandoEnviarInternoControlEstadoBusy(ProcesoCancelado As Func(Of Boolean), msTimeOut As Integer, Comando As String, ParamArray Parametros() As String) As String()

        ' msTimeOut bounds only each single wait, so a machine that keeps answering busy holds
        ' this loop indefinitely; exceptions give ERR:BDP.
        Try

            Dim HayBusy As Boolean
            Dim sRes() As String


            Do
                sRes = _ComandoEnviarInterno(ProcesoCancelado, msTimeOut, Comando, Parametros)


                HayBusy = False

                If sRes(0) = "ERR:BDP" AndAlso ClienteTCP IsNot Nothing AndAlso Not ClienteTCP.Connected Then
                    Return ErrorBdpSinRepeticion
                End If

                If sRes(0) = "ER:BUSY" OrElse sRes(0) = "ERR:BDP" Then
                    HayBusy = True
                    _Wait(1000, ProcesoCancelado)
                End If

            Loop While HayBusy

            Return sRes

        Catch ex As Exception
            Return ErrorBdp
        End Try

    End Function

    Private Function _ComandoEnviarInterno(msTimeOut As Integer, Comando As String, ParamArray Parametros() As String) As String()
        Return _ComandoEnviarInterno(Function() False, msTimeOut, Comando, Parametros)
    End Function


    ''' <summary>
    ''' Sends one framed request and returns the reply fields, or an ERR:BDP or ERR:BDP_FATAL
    ''' marker. The frame is '#' + command + ('#' + parameter) for each parameter + '#', so
    ''' ("B","0","5") gives "#B#0#5#", and an empty parameter still adds its separator. The reply
    ''' must arrive in one read, start with '#' and have at least 3 bytes; it is split on '#'
    ''' without empty entries, so element 0 is the status.
    ''' </summary>
    Private Function _ComandoEnviarInterno(ProcesoCancelado As Func(Of Boolean), msTimeOut As Integer, Comando As String, ParamArray Parametros() As String) As String()

        Dim BloqueoIniciado As Boolean
        Dim ReadBUffer(10000) As Byte
        Dim ReadedString As String = Nothing

        Try

            ' A busy lock gives the retryable ERR:BDP rather than the fatal marker.
            If Not System.Threading.Monitor.TryEnter(mObjetoBloqueoEnviarComando, mMilisegundosTimeoutBloqueo) Then
                Return ErrorBdp
            End If
            ' A re-entrant call from the wait below is refused without repetition.
            If mEsperandoRespuesta Then
                System.Threading.Monitor.Exit(mObjetoBloqueoEnviarComando)
                Return ErrorBdpSinRepeticion
            End If

            BloqueoIniciado = True

            _SendBufferInit()

            If Canal Is Nothing Then
                Return ErrorBdpSinRepeticion
            End If

            _SendBufferAdd(SEP)
            _SendBufferAdd(Comando)
            If Parametros IsNot Nothing Then
                For Each P In Parametros
                    _SendBufferAdd(SEP)
                    If P IsNot Nothing AndAlso P <> "" Then
                        _SendBufferAdd(P)
                    End If
                Next
            End If

            _SendBufferAdd(SEP)

            ' Stale bytes, such as a late reply to an earlier command that timed out, are
            ' discarded before writing, so the next read belongs to this request.
            _InputBufferEmpty()

            Try
                Canal.Write(SendBuffer, 0, SendLength)
                Canal.Flush()
            Catch ex As Exception
                Return ErrorBdp
            End Try


            Try
                mEsperandoRespuesta = True
                Try
                    _InputWaitForData(msTimeOut, ProcesoCancelado)
                Finally
                    mEsperandoRespuesta = False
                End Try

                ' No data after the wait means a timeout or a cancel, reported as the retryable
                ' ERR:BDP.
                If Canal.DataAvailable = False Then
                    Return ErrorBdp
                End If

                Dim Leido = Canal.Read(ReadBUffer, 0, ReadBUffer.Length)
                If Leido < 3 Then
                    Return ErrorBdp
                End If

                ReadedString = System.Text.Encoding.ASCII.GetString(ReadBUffer, 0, Leido)
                If ReadedString IsNot Nothing AndAlso ReadedString.Length >= 3 AndAlso ReadedString(0) = "#"c Then
                Else
                    Return ErrorBdp
                End If

            Catch ex As Exception
                Return ErrorBdp
            End Try


            Return ReadedString.Split(SepArrayPragma, StringSplitOptions.RemoveEmptyEntries)

        Catch ex As Exception

        Finally
            ' The stream is drained again and the lock is released only when this call took it;
            ' every return after the lock is taken passes through here.
            If BloqueoIniciado Then
                _InputBufferEmpty()
                System.Threading.Monitor.Exit(mObjetoBloqueoEnviarComando)
            End If
        End Try

        Return ErrorBdp

    End Function

    ''' <summary>
    ''' Reads and discards whatever is already available, in chunks of up to 10001 bytes, and
    ''' swallows any errors.
    ''' </summary>
    Private Sub _InputBufferEmpty()
        Try
            Dim Read(10000) As Byte
            While Canal IsNot Nothing AndAlso Canal.DataAvailable
                Canal.Read(Read, 0, Read.Length)
            End While
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shared reply markers: ERR:BDP makes the busy loop retry, while ERR:BDP_FATAL ends it at
    ''' once.
    ''' </summary>
    Private ReadOnly ErrorBdp() As String = {"ERR:BDP"}
    Private ReadOnly ErrorBdpSinRepeticion() As String = {"ERR:BDP_FATAL"}
    Private ReadOnly SepArrayPragma() As Char = {"#"c}

    ''' <summary>
    ''' Polls every 10 ms until data arrives, the deadline passes or the cancel function returns
    ''' True, and pumps UI messages about every 50 ms (every 5 polls) so the interface stays
    ''' responsive.
    ''' </summary>
    Private Sub _InputWaitForData(msTimeOut As Integer, ProcesoCancelado As Func(Of Boolean))
        Dim timeout = DateTime.Now.AddMilliseconds(msTimeOut)

        Application.DoEvents()
        Dim i As Integer
        While DateTime.Now < timeout AndAlso (Canal IsNot Nothing AndAlso Not Canal.DataAvailable)
            If ProcesoCancelado() Then
                Exit While
            End If
            Threading.Thread.Sleep(10)
            i += 1
            If i = 5 Then
                Application.DoEvents()
                i = 0
            End If
        End While
    End Sub


    ''' <summary>
    ''' Sleeps in 10 ms steps up to msTimeOut and checks the cancel function at each step, so a
    ''' cancel ends the pause within about 10 ms.
    ''' </summary>
    Private Sub _Wait(msTimeOut As Integer, ProcesoCancelado As Func(Of Boolean))
        Dim timeout = DateTime.Now.AddMilliseconds(msTimeOut)
        While DateTime.Now < timeout
            If ProcesoCancelado() Then
                Exit While
            End If
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Private Sub _SendBufferInit()
        SendLength = 0
    End Sub
    Private Sub _SendBufferAdd(b As Byte)
        SendBuffer(SendLength) = b
        SendLength += 1
    End Sub
    ''' <summary>
    ''' Encoding.ASCII turns each character that is not ASCII into '?', so parameters should be
    ''' plain ASCII text.
    ''' </summary>
    Private Sub _SendBufferAdd(s As String)
        Dim ab() = System.Text.Encoding.ASCII.GetBytes(s)
        For Each b In ab
            _SendBufferAdd(b)
        Next
    End Sub

    Private Function _BoolToString(b As Boolean) As String
        If b Then
            Return "1"
        Else
            Return "0"
        End If
    End Function


    Private Const SEP As Byte = CByte(Asc("#"))
    ''' <summary>
    ''' Sends E, then closes the stream and the client and kills the launched connector process.
    ''' Each step has its own Try, so one failure does not stop the later ones, and the fields are
    ''' cleared to Nothing.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()

        _Cmd04_Finalizar()

        Try
            If Canal IsNot Nothing Then

                Canal.Close()
                Canal.Dispose()
                Canal = Nothing
            End If
        Catch ex As Exception

        End Try
        Try
            If ClienteTCP IsNot Nothing Then

                ClienteTCP.Close()
                ClienteTCP = Nothing
            End If
        Catch ex As Exception

        End Try

        Try
            If CashPhenixProcess IsNot Nothing Then
                CashPhenixProcess.Kill()
                CashPhenixProcess = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
