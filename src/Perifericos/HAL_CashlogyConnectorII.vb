' Controls an automatic cash machine through a separate connector executable, which it launches
' and then talks to over a TCP socket, and implements the cash-drawer operations of the base
' class. Each operation becomes a single-letter text command framed with "#" separators and sent
' under one lock. The reply is "#"-separated too, and its first field is "0", a "WR" warning, or
' an error code. The constructor connects, initialises the machine, then builds the denomination
' set from the accounting reply; later calls keep those counts current. While money is being
' accepted, a background thread polls the accepted amount and raises events until another command
' stops it.
Imports System.Threading
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports Traducs.Traducs

Public Class HAL_CashlogyConnectorII

    Inherits HAL_CajonAutomatico

    ''' <summary>
    ''' Frame separator byte, written before the command, between parameters and after the last one;
    ''' SepArrayPragma holds the same character for splitting replies.
    ''' </summary>
    Const SEP As Byte = 35 ' #

    ' VARIABLES INTERNAS A LA CLASE

    Private Servidor As String
    Private Puerto As Integer
    Private PathConnectorExe As String
    ''' <summary>
    ''' Connection to the connector process; Canal is the stream every command and reply goes
    ''' through. It stays Nothing when the executable is missing or the connection fails, and
    ''' _ComandoEnviarInterno then answers ErrorBdp.
    ''' </summary>
    Private ClienteTCP As TcpClient = Nothing
    Private Canal As NetworkStream = Nothing
    Private VersionDriver As String
    ''' <summary>
    ''' The outgoing frame is assembled here by _SendBufferInit and _SendBufferAdd; SendLength
    ''' counts the bytes written so far and is the length passed to Canal.Write. Both threads build
    ''' frames, so it is only filled inside the command lock.
    ''' </summary>
    Private SendBuffer(10000) As Byte
    Private SendLength As Integer
    Private SepArrayPragma As Char() = {"#"}
    ''' <summary>
    ''' Lock taken by _ComandoEnviarInterno so the deposit-polling thread and the calling thread
    ''' never interleave frames or read each other's replies.
    ''' </summary>
    Private mObjetoBloqueoEnviarComando As New Object

    ''' <summary>
    ''' 10 raised to the configured number of decimals; with 2 decimals it is 100, so a machine
    ''' value of 250 becomes 2.50.
    ''' </summary>
    Private DivisorDecimales As Decimal

    ' variables adicionales de estado
    Private mEventoDepositStatus As Boolean
    Private mHiloDepositStatus As Thread
    Private mUltimoValorDeposit As Integer
    Private mCantidadPagada As Decimal
    Private mCantidadPorPagar As Decimal
    ''' <summary>
    ''' Set once a 0.01 denomination is found during the initial accounting; it enables internal
    ''' recharge and turns off QuebrantoDelPago rounding.
    ''' </summary>
    Private mTieneCentimos As Boolean

    ''' <summary>
    ''' Timeouts are counted in waits of about 100 ms in CanalObtenerRespuesta, so 500 gives roughly
    ''' 50 seconds and 1800 roughly 3 minutes before an empty reply is assumed.
    ''' </summary>
    Private mInteraccionesTimeOut As Integer = 500  ' Lo dejo en 500 ciclos, antes estaba en 1800 siempre. 2^32
    Private minteraccionesTimeOutInicial1 As Integer = 1800
    Private minteraccionesTimeOutInicial2 As Integer = 1800
    Private mInteraccionesContabilidad As Integer = 1800
    ''' <summary>
    ''' Display-mode values sent as command parameters; every command with a display mode sends
    ''' mPantallaPrimerPlano, and the dispensing commands also send mVerPantallaPago.
    ''' </summary>
    Private mPantallaPrimerPlano As String = "1"
    Private mPantallaSinVisualizacion As String = "2"
    Private mVerPantallaPago As String = "0"
    Private EsPOS20 As Boolean
    ''' <summary>
    ''' Amount reported by the "J" end-of-admission reply, in currency units.
    ''' TotalDineroCajon(FinalCobro) adds it to mUltimoTotalDineroInicioCobro instead of querying
    ''' the accounting again. It is cleared when admission starts and on Seguro or InicioCobro
    ''' totals.
    ''' </summary>
    Private TotalAdmitidoComandoJ As Decimal = 0

    ' Centimos
    Private mUltimoTotalDineroInicioCobro As Decimal

    ''' <summary>
    ''' Sentinel reply for every local failure: no stream, write failure, empty reply or split
    ''' failure. Its first field is neither "0" nor "WR", so _EsError treats it as an error. The
    ''' same array instance is returned each time.
    ''' </summary>
    Private ErrorBdp() As String = {"ERR:BDP"}      ' BAD DATA PACKET

    ''' <summary>
    ''' Reads the connection settings from the row, launches the connector executable if present,
    ''' connects, initialises through Habilitar, and reads the denomination set only if the device
    ''' is still active. Any failure recorded in ErrorCreacionDispositivo leaves the device inactive
    ''' and releases its resources.
    ''' </summary>
    Public Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow, Optional EsPOS20 As Boolean = False)

        MyBase.New(nDecimales, drCajonAutomatico)

        Me.EsPOS20 = EsPOS20

        DivisorDecimales = CDec(10 ^ nDecimales)

        mAdmiteBackOffice = True

        FormEspera.MostrarMensaje(String.Format(Traducs.Traducs.Traduc(19487), "CASHLOGY CONNECTOR"))

        Try
            ' A Nothing row leaves all three settings unset, so the defaults below apply.
            If Not (drCajonAutomatico Is Nothing) Then
                Servidor = drCajonAutomatico("CConnectorIP")
                Puerto = drCajonAutomatico("CConnectorPort")
                PathConnectorExe = drCajonAutomatico("CConnectorPath")
            End If
            If Servidor Is Nothing OrElse Servidor = "" Then
                Servidor = "127.0.0.1"
            End If
            ' An Integer compared with Nothing is compared with 0, so a missing or zero port falls
            ' back to 8092.
            If Puerto = Nothing Then
                Puerto = 8092
            End If
            If PathConnectorExe Is Nothing OrElse PathConnectorExe = "" Then
                PathConnectorExe = "C:\Cashlogy\CashlogyConnector\CashlogyConnector.exe"
            End If
            ' The connection is only attempted when the executable exists; otherwise the device is
            ' reported as not created and Canal stays Nothing.
            If My.Computer.FileSystem.FileExists(PathConnectorExe) Then
                Process.Start(PathConnectorExe)

                ClienteTCP = New TcpClient(Servidor, Puerto)
                Canal = ClienteTCP.GetStream           ' creamos el canal por donde va a ir todo

            Else
                ErrorCreacionDispositivo = String.Format(Traducs.Traducs.Traduc(19514), "CASHLOGY CONNECTOR")
            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [New]: {0}", ex.Message))
            ErrorCreacionDispositivo = String.Format(Traducs.Traducs.Traduc(19489), "CASHLOGY CONNECTOR", ex.Message)
        End Try

        If ErrorCreacionDispositivo = "" Then

            ErrorCreacionDispositivo = Habilitar(True)

            If mActivo Then   ' porque se puede inhabilitar dentro del HABILITAR cuando detecta que no hay licencia

                InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)

                ConfiguraConjuntoMonedasEnHardware()

            End If

        End If

        ' InicializarConjuntoMonedas can also set ErrorCreacionDispositivo, so this final check
        ' covers failures from every earlier step. LiberarRecursos runs with mActivo already
        ' False, so it does not send the finalise command.
        If ErrorCreacionDispositivo = "" Then
            mActivo = True
        Else
            mActivo = False
            LiberarRecursos()
        End If

        FormEspera.Ocultar()

    End Sub

    ''' <summary>
    ''' Enabling resets the machine through _Cmd01_InicializarMaquina and enables the base class
    ''' only when that returned no error text; the returned string is that error, or "" on success.
    ''' Disabling sends "E" without checking its reply and returns "". An exception disables the
    ''' base class and returns the exception message.
    ''' </summary>
    Public Overrides Function Habilitar(b As Boolean) As String

        Try

            If b Then

                ' Forces the next RellenaContabilidad to query the machine instead of returning
                ' early.
                Contabilidad_DebeActualizarse = True

                Dim sResultado As String = _Cmd01_InicializarMaquina()

                Dim bOK As Boolean = (sResultado = "")

                MyBase.Habilitar(bOK)

                Return sResultado

            Else

                _Cmd04_Finalizar()

                MyBase.Habilitar(False)

            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [Habilitar {0}]: {1}", b, ex.Message))
            MyBase.Habilitar(False)
            Return ex.Message
        End Try

        Return ""

    End Function

    ' INICIALIACION Y  TOMAR CONTABILIDAD

    Public Overrides Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas() As DataRow)

        ' Builds the denomination set from the accounting reply before the base class finishes
        ' initialisation. Reply field 1 holds the main storage and field 2 the stacker, and each
        ' splits on ";" into a coin list and a bill list of "value:count" pairs. A reply with an
        ' error or fewer than three fields sets ErrorCreacionDispositivo and stops. mTieneCentimos
        ' starts false and is set only when a 0.01 coin is seen.
        mTieneCentimos = False

        Dim ContabilidadCompleta() As String = _Cmd16_PedirContabilidad()

        If _EsError(ContabilidadCompleta(0)) _
            OrElse (ContabilidadCompleta.GetUpperBound(0) < 2) Then
            ErrorCreacionDispositivo = "ERROR AL LEER LA CONTABILIDAD INICIAL"
            zLogPerifericos.Add(String.Format("Cashlogy Error: {0}", ErrorCreacionDispositivo))
            Return
        End If

        Dim Grupo00() As String = ContabilidadCompleta(1).Split(New Char() {";"}, StringSplitOptions.RemoveEmptyEntries)
        Dim Grupo01() As String = ContabilidadCompleta(2).Split(New Char() {";"}, StringSplitOptions.RemoveEmptyEntries)

        ' primera pasada solo para añadir la moneda o billete dentro del conjunto de dinero
        ' la función interna evita duplicidades
        _ProcesaInicioContabilidadPorGrupo(Grupo00(0), True, False, False)
        _ProcesaInicioContabilidadPorGrupo(Grupo00(1), False, True, False)
        ' Stacker lists are processed after storage lists, and a value already added from storage
        ' is skipped, so its stacker count is not added here; RellenaContabilidad produces
        ' complete counts later.
        _ProcesaInicioContabilidadPorGrupo(Grupo01(0), True, False, True)
        _ProcesaInicioContabilidadPorGrupo(Grupo01(1), False, True, True)

        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)

    End Sub

    ''' <summary>
    ''' Adds each non-zero denomination in one "value:count" list that is not yet in ConjuntoDinero.
    ''' It marks the denomination as coin or bill and stores its count as storage or stacker units.
    ''' Example with DivisorDecimales 100: "50:12,200:3" adds 0.50 with 12 units and 2.00 with 3
    ''' units. An empty count becomes 0 through _CIntSeguro.
    ''' </summary>
    Private Sub _ProcesaInicioContabilidadPorGrupo(sCadena As String, EsMoneda As Boolean, EsBillete As Boolean, EsStacker As Boolean)

        Dim VariosValores() As String = sCadena.Split(New Char() {","}, StringSplitOptions.RemoveEmptyEntries)

        For Each UnValor As String In VariosValores

            Dim UnDineroConDosComponentes() As String = UnValor.Split(New Char() {":"}, StringSplitOptions.RemoveEmptyEntries)
            Dim DineroDecimal As Decimal = CDec(UnDineroConDosComponentes(0)) / DivisorDecimales
            Dim DineroCantidad As Integer = _CIntSeguro(UnDineroConDosComponentes(1))

            If DineroDecimal <> 0 Then

                ' averiguamos si existe el dinero 
                Dim Existe As Boolean = False
                For Each DineroTest As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
                    If DineroTest.ValorDecimal = DineroDecimal Then
                        Existe = True
                        Exit For
                    End If
                Next

                If Not Existe Then

                    ' creamos el nuevo dinero
                    Dim NuevoDinero As ClsDineroCajonAutomatico = ConjuntoDinero.AddDecimal(DineroDecimal)

                    If Not EsStacker Then
                        NuevoDinero.TotalAlmacenUds += DineroCantidad
                    Else
                        NuevoDinero.TotalStackerUds += DineroCantidad
                    End If

                    NuevoDinero.EsMoneda = EsMoneda
                    NuevoDinero.EsBillete = EsBillete

                    ' The listed values from 0.01 to 500 are made payable, and all of them except
                    ' 0.01 collectible. 0.01 can be paid out but not accepted, and it marks the
                    ' machine as handling cents. Other values keep whatever AddDecimal assigned.
                    Select Case DineroDecimal

                        Case 0.01D

                            mTieneCentimos = True
                            NuevoDinero.Pagable = True
                            NuevoDinero.Cobrable = False

                        Case 0.02D, 0.05D

                            NuevoDinero.Pagable = True
                            NuevoDinero.Cobrable = True

                        Case 0.1D, 0.2D, 0.5D

                            NuevoDinero.Pagable = True
                            NuevoDinero.Cobrable = True

                        Case 1, 2, 5
                            NuevoDinero.Pagable = True
                            NuevoDinero.Cobrable = True

                        Case 10, 20, 50

                            NuevoDinero.Pagable = True
                            NuevoDinero.Cobrable = True

                        Case 100, 200, 500

                            NuevoDinero.Pagable = True
                            NuevoDinero.Cobrable = True

                    End Select

                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Only delegates to the base class.
    ''' </summary>
    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()

        ' Cuando se haga un cambio, hay que actualizar los valores que se usan para admitir y pagar

        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub

    ''' <summary>
    ''' Refreshes per-denomination counts from the machine, but only when active and when
    ''' Contabilidad_DebeActualizarse is set. Counts are backed up, zeroed and rebuilt from the four
    ''' lists; if parsing throws, the backup is restored. Contabilidad_RealizadaOK is called after
    ''' the rebuild or the restore, but not on the early returns for an unusable reply.
    ''' </summary>
    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)

        If Not mActivo Then
            Return
        End If

        If Not Contabilidad_DebeActualizarse Then
            Return
        End If

        Dim ContabilidadCompleta() As String = _Cmd16_PedirContabilidad()

        ' Three separate checks give distinct log entries: no fields, an error first field, and
        ' fewer than the three fields that hold the storage and stacker groups.
        If ContabilidadCompleta Is Nothing OrElse ContabilidadCompleta.GetUpperBound(0) < 0 Then
            zLogPerifericos.Add("Cashlogy Error [RellenaContabilidad A]")
            Return
        End If

        If _EsError(ContabilidadCompleta(0)) Then
            zLogPerifericos.Add(String.Format("Cashlogy Error [RellenaContabilidad B]: {0}", ContabilidadCompleta(0)))
            Return
        End If

        If ContabilidadCompleta.GetUpperBound(0) < 2 Then
            zLogPerifericos.Add("Cashlogy Error [RellenaContabilidad C]")
            Return
        End If

        ConjuntoDinero.CopiaSeguridadRealizar()

        Try

            Dim Grupo00() As String = ContabilidadCompleta(1).Split(New Char() {";"}, StringSplitOptions.RemoveEmptyEntries)
            Dim Grupo01() As String = ContabilidadCompleta(2).Split(New Char() {";"}, StringSplitOptions.RemoveEmptyEntries)

            ' puesta a 0 de todas las monedas
            For Each DineroTest As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
                ' Counts must be cleared first because _ProcesaContabilidadPorGrupo adds to them,
                ' and a denomination missing from the reply has to end at zero.
                DineroTest.TotalAlmacenUds = 0
                DineroTest.TotalStackerUds = 0
                DineroTest.TotalUds = 0
            Next

            _ProcesaContabilidadPorGrupo(Grupo00(0), False)
            _ProcesaContabilidadPorGrupo(Grupo00(1), False)
            _ProcesaContabilidadPorGrupo(Grupo01(0), True)
            _ProcesaContabilidadPorGrupo(Grupo01(1), True)

        Catch ex As Exception
            ConjuntoDinero.CopiaSeguridadRestaurar(ClsConjuntoDinero.TipoDinero.Billetes_y_Monedas)
            zLogPerifericos.Add(String.Format("Cashlogy Exception [RellenaContabilidad]: {0}", ex.Message))
        End Try

        Contabilidad_RealizadaOK()

    End Sub

    ''' <summary>
    ''' Adds each "value:count" pair to the existing denomination with that value, to storage or
    ''' stacker units and always to TotalUds; values not already in ConjuntoDinero are ignored.
    ''' Example: "1000:4" with DivisorDecimales 100 adds 4 units to the 10 denomination. Unlike the
    ''' initial pass, the count is converted implicitly, so a non-numeric count throws and triggers
    ''' the caller's restore.
    ''' </summary>
    Private Sub _ProcesaContabilidadPorGrupo(sCadena As String, EsStacker As Boolean)

        Dim VariosValores() As String = sCadena.Split(New Char() {","}, StringSplitOptions.RemoveEmptyEntries)
        Dim iValor As Integer
        Dim DineroDecimal As Decimal
        Dim DineroCantidad As Integer

        For iValor = 0 To VariosValores.Length - 1

            Dim UnDineroConDosComponentes() As String = VariosValores(iValor).Split(New Char() {":"}, StringSplitOptions.RemoveEmptyEntries)
            DineroDecimal = CDec(UnDineroConDosComponentes(0)) / DivisorDecimales
            DineroCantidad = UnDineroConDosComponentes(1)

            If DineroDecimal <> 0 Then

                For Each DineroTest As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
                    If DineroTest.ValorDecimal = DineroDecimal Then
                        If Not EsStacker Then
                            DineroTest.TotalAlmacenUds += DineroCantidad
                        Else
                            DineroTest.TotalStackerUds += DineroCantidad
                        End If
                        DineroTest.TotalUds += DineroCantidad

                    End If
                Next

            End If

        Next

    End Sub

    ''' <summary>
    ''' Internal cent recharge is reported as available only when a 0.01 denomination was found at
    ''' start-up.
    ''' </summary>
    Public Overrides Function ExisteRecargaInterna() As Boolean
        Return mTieneCentimos
    End Function

    Public Overrides Function ExisteRecargaInternaConGUIpropio() As Boolean
        Return mTieneCentimos
    End Function

    Public Overrides Function ExisteCobroVirtualCentimos() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only when EsPOS20 is set does this send the recharge command; otherwise it returns "" and
    ''' leaves CantidadRecargada as passed in.
    ''' </summary>
    Public Overrides Function RecargaInternaConGUIpropio(ByRef CantidadRecargada As Decimal) As String

        ' La infraestructura solo usa la recarga en las maquinas ingenico, bbvti4 y similares.

        If EsPOS20 Then
            Return _Cmd07_RecargaCentimosPOS20(CantidadRecargada)
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Rounds a payment up to the next multiple of 0.05 when the machine has no 0.01 coin, and
    ''' returns the amount added; it returns 0 when the coin exists. Example: 3.42 / 0.05 = 68.4,
    ''' Int gives 68, and 68 × 0.05 = 3.40. That differs from 3.42, so it becomes 3.45 and 0.03 is
    ''' returned. An exact multiple such as 3.40 returns 0.
    ''' </summary>
    Public Overrides Function QuebrantoDelPago(ByVal CantidadPagar As Decimal) As Decimal

        If mTieneCentimos Then Return 0
        Dim ConQuebranto As Decimal = (Int(CantidadPagar / 0.05D)) * 0.05D
        If ConQuebranto <> CantidadPagar Then ConQuebranto += 0.05D
        Return ConQuebranto - CantidadPagar

    End Function

    ''' <summary>
    ''' Starts accepting money: resets the automatic-change total, lets the base class prepare, and
    ''' stops with any error from DameErrorCobro. It then picks the admission command and, if
    ''' accepted, starts the polling thread that reports inserted amounts. The thread runs until the
    ''' next command sent through _ComandoEnviar or _ComandoEnviarSinTimeout, such as the "J" from
    ''' EntradaDineroFinalizar.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As HAL_CajonAutomatico.OrigenTransaccion = HAL_CajonAutomatico.OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String

        ' Sí se puede controlar cuánto se recibe

        If Not mActivo Then Return Traduc(4010)   ' No admite más dinero

        mEventoTotalCambioAutomatico = 0

        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        Dim sEstado As String = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If sEstado <> "" Then Return sEstado

        Try

            If _Cmd17_InicializaAdmision() Then

                ' Los arrancamos
                _EventosArrancarDepositStatus()

                Return ""

            Else

                Dim sError As String = "ERROR BEGIN DEPOSIT"
                zLogPerifericos.Add(String.Format("Cashlogy Error: {0}", sError))
                Return sError

            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [EntradaDineroIniciar]: {0}", ex.Message))
            Return Traduc(4094)
        End Try

    End Function

    ''' <summary>
    ''' Ends admission with "J", which first stops the polling thread; the accepted total it reports
    ''' is kept in TotalAdmitidoComandoJ. The accounting is marked stale before anything else, even
    ''' when the device is inactive. A rejected "J" returns a message containing the machine's error
    ''' code.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String

        Contabilidad_DebeActualizarse = True

        If Not mActivo Then Return Traduc(4010)   ' No admite más dinero

        Try

            Dim Respuesta = _Cmd19_FinalizarAdmision()

            If Not Respuesta.Item1 Then
                Dim sError As String = String.Format("ERROR AL FINALIZAR LA ADMISIÓN: {0}", Respuesta.Item2)
                zLogPerifericos.Add(String.Format("Cashlogy Error: {0}", sError))
                Return sError
            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [EntradaDineroFinalizar]: {0}", ex.Message))
            Return Traduc(4094)
        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Returns the drawer total in currency units. Seguro and InicioCobro refresh the accounting
    ''' and clear TotalAdmitidoComandoJ, and InicioCobro also remembers the total. FinalCobro skips
    ''' a new accounting query when "J" reported an amount: 120.00 at start plus 15.50 admitted
    ''' gives 135.50. If "J" reported 0, it falls back to a full refresh.
    ''' </summary>
    Public Overrides Function TotalDineroCajon(Optional ByVal TC As HAL_CajonAutomatico.TipoCalculo = HAL_CajonAutomatico.TipoCalculo.Seguro) As Decimal

        Select Case TC
            Case HAL_CajonAutomatico.TipoCalculo.Seguro
                RellenaContabilidad()
                TotalDineroCajon = ConjuntoDinero.TotalDinero
                TotalAdmitidoComandoJ = 0
            Case HAL_CajonAutomatico.TipoCalculo.InicioCobro
                RellenaContabilidad()
                TotalDineroCajon = ConjuntoDinero.TotalDinero
                mUltimoTotalDineroInicioCobro = TotalDineroCajon
                TotalAdmitidoComandoJ = 0
            Case HAL_CajonAutomatico.TipoCalculo.FinalCobro
                If TotalAdmitidoComandoJ <> 0 Then
                    ' Aquí quitamos el tiempo de contabilidad
                    TotalDineroCajon = mUltimoTotalDineroInicioCobro + TotalAdmitidoComandoJ
                    ' No ponemos a cero TotalAdmitidoComandoJ
                Else
                    RellenaContabilidad()
                    TotalDineroCajon = ConjuntoDinero.TotalDinero
                End If
        End Select

    End Function


    ' SALIDAS DE DINERO

    Public Overrides Function ExistePagoConGUIpropio() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Dispenses an amount whose breakdown the machine chooses: ConjuntoDinero turns the amount
    ''' into machine units, which are sent with "P". CambiosAnyadidos receives the third reply field
    ''' divided by ClsDineroCajonAutomatico.FactorConversionMoneda when present. The accounting is
    ''' marked stale on success and on a rejected dispense; an exception returns its message without
    ''' marking it.
    ''' </summary>
    Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As HAL_CajonAutomatico.OrigenTransaccion) As String

        Try

            Dim CantidadEntera As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)

            mCantidadPagada = 0
            mCantidadPorPagar = CantidadEntera

            If Not _Cmd14_Dispensar(CantidadEntera, CambiosAnyadidos) Then
                Contabilidad_DebeActualizarse = True
                Dim sError As String = "ERROR DISPENSE"
                zLogPerifericos.Add(String.Format("Cashlogy Error: {0}", sError))
                Return sError
            End If


        Catch ex As Exception

            zLogPerifericos.Add(String.Format("Cashlogy Exception [PagoDirecto]: {0}", ex.Message))
            Return ex.Message

        End Try

        Contabilidad_DebeActualizarse = True

        Return ""

    End Function

    ''' <summary>
    ''' Like PagoDirecto, except the caller fixes the units of each denomination, which are sent
    ''' with "U" and the stacker flag off.
    ''' </summary>
    Public Overrides Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As HAL_CajonAutomatico.OrigenTransaccion) As String

        Try

            If Not _Cmd27_DispensarPorDenominacion(Mx, False) Then
                Contabilidad_DebeActualizarse = True
                Dim sError As String = "ERROR DISPENSE"
                zLogPerifericos.Add(String.Format("Cashlogy Error: {0}", sError))
                Return sError
            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [PagoDirectoDesglosado]: {0}", ex.Message))
            Return ex.Message

        End Try

        Contabilidad_DebeActualizarse = True

        Return ""

    End Function

    ''' <summary>
    ''' Sends "Z" and returns its error code or "".
    ''' </summary>
    Public Overrides Function Reiniciar() As String

        ' RUTINAS GENERICAS.

        ' Reset
        Return _Cmd25_Reset()

    End Function

    ''' <summary>
    ''' Sends "K" with "1"; its result is discarded, so this always returns "".
    ''' </summary>
    Public Overrides Function Contadores_a_cero() As String

        Contabilidad_DebeActualizarse = True

        ' puesta a cero todas las monedas
        _Cmd20_PonerCeroTodasMonedas()

        Return ""

    End Function

    ''' <summary>
    ''' Sends the denominations from ListaDineroToStack with "U" and the stacker flag on; an empty
    ''' or missing list sends nothing and succeeds.
    ''' </summary>
    Public Overrides Function EnviarAlStacker() As String

        ' MANEJO DE STACKERS

        Dim sError As String = ""

        Dim ListaDinero As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroToStack

        If (ListaDinero Is Nothing) OrElse (ListaDinero.Count = 0) Then Return ""

        If Not _Cmd27_DispensarPorDenominacion(ListaDinero, True) Then
            Dim sErrorLocal As String = String.Format(Traduc(19456), "STACKER")
            zLogPerifericos.Add(String.Format("Cashlogy Error: {0}", sErrorLocal))
            Return sErrorLocal
        End If

        Return sError

    End Function

    ''' <summary>
    ''' Sends "V" with the display mode and "0", returning the machine's error code or "".
    ''' </summary>
    Protected Overrides Function EnviarAlStackerTodo() As String

        ' Este comando no sale igual  que con la UBA que también glitchea
        ' lanza un vaciado y te lleva todo al stacker o a la bolsa. 

        Return _Cmd22_Vaciado()

    End Function

    ''' <summary>
    ''' Sends "S" without timeout, returning the error code or "".
    ''' </summary>
    Public Overrides Function VaciarStacker() As String
        Return _Cmd09_VaciarStacker()
    End Function

    ''' <summary>
    ''' Returns the tuple from the "G" command: an error code, or "" together with whether the
    ''' stacker values parsed and the two stacker totals.
    ''' </summary>
    Public Overrides Function BackOffice() As ([Error] As String, EstadoValido As Boolean, Stacker1Uds As Decimal, Stacker2Uds As Decimal)
        ' mejor en este orden.
        Return _Cmd03_BackOffice()
    End Function

    ' EVENTOS 

    Private Sub _EventosKill()

        ' Stops the deposit-polling thread if it is running. Clearing the flag lets the loop exit
        ' after its current request, and the thread gets 500 ms to finish before it is aborted.
        ' Every _ComandoEnviar and _ComandoEnviarSinTimeout call runs this first, so the poller
        ' never competes with a foreground command.
        Try

            If mEventoDepositStatus Then

                mEventoDepositStatus = False

                If mHiloDepositStatus IsNot Nothing Then
                    Try
                        mHiloDepositStatus.Join(500)
                        ' Join gives up after 500 ms even when the thread is still waiting for a
                        ' reply, so a thread still running is aborted rather than left polling.
                        If mHiloDepositStatus.ThreadState <> ThreadState.Stopped Then
                            mHiloDepositStatus.Abort()
                        End If
                        mHiloDepositStatus = Nothing
                    Catch ex As Exception
                        zLogPerifericos.Add(String.Format("Cashlogy Exception [_EventosKill A]: {0}", ex.Message))
                    End Try
                End If

            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [_EventosKill B]: {0}", ex.Message))
        End Try

    End Sub

    ''' <summary>
    ''' Polling starts with mUltimoValorDeposit at 0, so the first non-zero accepted amount raises
    ''' an event.
    ''' </summary>
    Private Sub _EventosArrancarDepositStatus()

        mUltimoValorDeposit = 0
        mEventoDepositStatus = True
        mHiloDepositStatus = New Thread(AddressOf _EventosRutinaDepositStatus)
        mHiloDepositStatus.Start()

    End Sub

    ''' <summary>
    ''' Polls "Q" every 200 ms and raises zLanzarHayEntradaDinero with the cumulative accepted
    ''' amount, in currency units, whenever it grows. With divisor 100, readings 0, 350, 350, 850
    ''' raise 3.50 and then 8.50. It calls _Cmd18 directly, which skips _EventosKill, so the thread
    ''' never stops itself. An error reply reads as 0 and raises nothing.
    ''' </summary>
    Private Sub _EventosRutinaDepositStatus()

        Try

            Dim NuevoDineroDepositado As Integer

            Do While mEventoDepositStatus

                Try

                    NuevoDineroDepositado = _Cmd18_VerImporteAdmitido()

                    ' controla los decimales
                    If NuevoDineroDepositado > mUltimoValorDeposit Then
                        zLanzarHayEntradaDinero(NuevoDineroDepositado / DivisorDecimales)
                        mUltimoValorDeposit = NuevoDineroDepositado
                    End If

                    Thread.Sleep(200)

                Catch ex As Exception
                    zLogPerifericos.Add(String.Format("Cashlogy Exception [_EventosRutinaDepositStatus A]: {0}", ex.Message))
                End Try

            Loop

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [_EventosRutinaDepositStatus B]: {0}", ex.Message))
        End Try

    End Sub

    ' COMANDOS

    Private Function _Cmd01_InicializarMaquina() As String

        ' Query Features (no Dispensing)
        ' these constants indicates if the cashier will manage dispensing.Set to 0 if no.
        ' Y -> ER:ILLEGAL -> sin licencia
        ' ------------
        ' en la API de C# hay un sleep inicial de 100, pero no se aplica aquí.
        ' como el comando de select con licencia tarda, hago un bucle de petiticiones Y,
        ' si detecto que me falta la licencia, inhabilito el disposito tal cual.
        ' si no falta, salgo del blucle, e inicializo.

        Dim IniciarInterno As String = _Cmd01_InicializarMaquina_Interno()

        ' Initialisation errors are returned as they are and skip the license check.
        If IniciarInterno <> "" Then Return IniciarInterno

        Dim LICRespuesta As String()

        ' The "Y" request is repeated every 300 ms for up to 5 seconds. Only a first field
        ' containing "ER:ILLEGAL" counts as a missing license; any other reply, errors included,
        ' ends the loop as licensed.
        Dim Deadline As Date = Date.Now.AddMilliseconds(5000)

        Dim LIC_SinError As Boolean = False

        Do

            LICRespuesta = _ComandoEnviar("Y")

            If LICRespuesta IsNot Nothing AndAlso Not LICRespuesta(0).Contains("ER:ILLEGAL") Then
                LIC_SinError = True
            Else
                Thread.Sleep(300)
            End If

        Loop While Date.Now < Deadline AndAlso Not LIC_SinError

        If Not LIC_SinError Then Return "CASHLOGY SIN LICENCIA"

        ' disponible y operativo
        Return ""

    End Function

    ''' <summary>
    ''' Sends "I" with the first start-up timeout, bypassing the busy retry and _EventosKill. A
    ''' first field of exactly "0" keeps field 1 as VersionDriver. Otherwise "E" is sent and "I" is
    ''' retried once with the second timeout, this time also accepting a "WR" warning. A second
    ''' failure returns a translated error text.
    ''' </summary>
    Private Function _Cmd01_InicializarMaquina_Interno() As String

        ' OJO ESTE COMANDO TIENE MÁS DE 50 parámetros numerados, solo estoy usando los imprescindibles. 
        ' hay opciones muy interesantes como recupeación de errores y otras muchas
        Dim Resultado() As String = _ComandoEnviarInterno(minteraccionesTimeOutInicial1, "I")

        If Resultado(0) = "0" Then
            ' tenemos la versión
            VersionDriver = Resultado(1)
            Return ""

        Else

            ' reset cuando no hace bien la glitch
            _Cmd04_Finalizar()
            Resultado = _ComandoEnviarInterno(minteraccionesTimeOutInicial2, "I")

            If Not _EsError(Resultado(0)) Then
                ' tenemos la versión
                VersionDriver = Resultado(1)
                Return ""

            Else

                Return String.Format(Traduc(19455), "CASHLOGY CONNECTOR")
            End If

        End If

    End Function

    ''' <summary>
    ''' Sends "G" with every listed feature flag set to "1" plus the foreground display mode, and
    ''' waits without timeout. On success, reply fields 3 and 4 go through
    ''' ConjuntoDinero.IntegerToDecimal to give the two stacker totals. An error reply returns its
    ''' code with EstadoValido False. Missing or non-numeric fields give error "", EstadoValido
    ''' False and both totals 0.
    ''' </summary>
    Private Function _Cmd03_BackOffice() As ([Error] As String, EstadoValido As Boolean, Stacker1Uds As Decimal, Stacker2Uds As Decimal)

        ' OJO ESTE COMANDO TIENE MÁS DE 60 parámetros numerados, solo estoy usando los imprescindibles. 

        Dim sStackerInstalado As String = _BoolToString(True)
        Dim sStacker2Instalado As String = _BoolToString(True)
        Dim sChangerMode As String = _BoolToString(True)              ' escondido-modo cashlogy de transferencia 
        Dim sChangerModeCoinRecircDispensing As String = _BoolToString(True)
        Dim sBNETDevicestInstalado As String = _BoolToString(True)
        Dim sBNRR200Instalado As String = _BoolToString(True)
        Dim sBNRR400Instalado As String = _BoolToString(True)
        Dim sIPESARecyclerInstalado As String = _BoolToString(True)
        Dim sIPESABackendInstalado As String = _BoolToString(True)
        Dim sNMDInstalado As String = _BoolToString(True)

        Dim sNMDRejectActive As String = _BoolToString(True)

        Dim sVisualizationMode As String = mPantallaPrimerPlano
        Dim sEHAResilience As String = _BoolToString(True)

        Dim EstadoValido As Boolean = False
        Dim ValorStacker1 As Decimal = 0
        Dim ValorStacker2 As Decimal = 0

        Dim Resultado() As String = _ComandoEnviarSinTimeout("G", sStackerInstalado, sStacker2Instalado,
                                                             sChangerMode, sChangerModeCoinRecircDispensing,
                                                             sBNETDevicestInstalado, sBNRR200Instalado, sBNRR400Instalado,
                                                             sIPESARecyclerInstalado, sIPESABackendInstalado,
                                                             sNMDInstalado, sNMDRejectActive, sVisualizationMode, sEHAResilience)

        If _EsError(Resultado(0)) Then
            Return (Resultado(0), EstadoValido, ValorStacker1, ValorStacker2)
        End If

        Try

            ' NMD Cash Count in Storage

            EstadoValido = True
            ValorStacker1 = ConjuntoDinero.IntegerToDecimal(CInt(Resultado(3)))
            ValorStacker2 = ConjuntoDinero.IntegerToDecimal(CInt(Resultado(4)))

        Catch ex As Exception

            EstadoValido = False
            ValorStacker1 = 0
            ValorStacker2 = 0

            zLogPerifericos.Add(String.Format("Cashlogy Exception [_Cmd03_BackOffice]: {0}", ex.Message))

        End Try


        Return ("", EstadoValido, ValorStacker1, ValorStacker2)

    End Function

    ''' <summary>
    ''' Sends "E" and returns true when the reply is "0" or a warning. It is used when disabling,
    ''' after a failed "I", and repeatedly when releasing resources.
    ''' </summary>
    Private Function _Cmd04_Finalizar() As Boolean

        Dim Resultado() As String = _ComandoEnviar("E")

        If Not _EsError(Resultado(0)) Then Return True

        Return False

    End Function

    Private Function _Cmd05_EstadoMaquina() As Boolean

        Dim Resultado() As String = _ComandoEnviar("D", "0")

        If Not _EsError(Resultado(0)) Then Return True

        Return False

    End Function

    ''' <summary>
    ''' Sends "1" with the foreground display mode and no timeout. On success, field 1 divided by
    ''' DivisorDecimales goes into CantidadRecargada; otherwise the error code is returned and the
    ''' amount stays 0.
    ''' </summary>
    Private Function _Cmd07_RecargaCentimosPOS20(ByRef CantidadRecargada As Decimal) As String

        CantidadRecargada = 0

        Dim ModoDePantalla As String = mPantallaPrimerPlano
        Dim Resultado() As String = _ComandoEnviarSinTimeout("1", ModoDePantalla)

        If _EsError(Resultado(0)) Then
            Return Resultado(0)
        End If

        CantidadRecargada = CDec(Resultado(1)) / DivisorDecimales

        Return ""

    End Function

    Private Function _Cmd09_VaciarStacker() As String

        ' Modo de pantalla.. lo quito de la visualización o no
        Dim ModoDePantalla As String = mPantallaPrimerPlano
        Dim Resultado() As String = _ComandoEnviarSinTimeout("S", ModoDePantalla)

        If _EsError(Resultado(0)) Then
            Return Resultado(0)
        Else
            ' consultaremos el estado de los stackers en backoffice            
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Sends "P" with the amount in machine units, foreground display, the payment-screen mode and
    ''' "0", waiting without timeout. Success depends only on the first field. The third field, when
    ''' it parses, becomes CambiosAnyadidos; a parse failure sets it to 0 without affecting success.
    ''' </summary>
    Private Function _Cmd14_Dispensar(CantidadEntera As Integer, ByRef CambiosAnyadidos As Decimal) As Boolean

        ' dispensar en automático

        Dim CantidadString As String = CantidadEntera.ToString
        Dim ModoDePantalla As String = mPantallaPrimerPlano
        Dim ModoVerPantallaPago As String = mVerPantallaPago
        Dim ModoDispensarLikeUnit As String = "0"

        Dim Resultado() As String = _ComandoEnviarSinTimeout("P", CantidadString, ModoDePantalla, ModoVerPantallaPago, ModoDispensarLikeUnit)

        ' se supone que es la cantidad que se ha debido dar pero que no se ha dado, pero este resultado no me sirve.

        Try
            If Resultado.GetUpperBound(0) >= 2 Then
                CambiosAnyadidos = CDec(Resultado(2)) / ClsDineroCajonAutomatico.FactorConversionMoneda
            End If
        Catch ex As Exception
            CambiosAnyadidos = 0
            zLogPerifericos.Add(String.Format("Cashlogy Exception [_Cmd14_Dispensar]: {0}", ex.Message))
        End Try

        If Not _EsError(Resultado(0)) Then Return True

        Return False

    End Function

    ''' <summary>
    ''' Builds the "U" payload: coin pairs first, then ";" and the bill pairs, each pair written as
    ''' ValorInteger:TotalUds. A coin with ValorInteger 50 and 2 units plus a bill with 1000 and 1
    ''' unit gives "50:2;1000:1". Bills alone give ";1000:1", which keeps them in the second group.
    ''' Any item whose EsMoneda is false goes to the bill list.
    ''' </summary>
    Private Function _Cmd27_DispensarPorDenominacion(Mx As List(Of ClsDineroCajonAutomatico), EnviarBilletesStacker As Boolean) As Boolean

        ' dispensar los desgloses en concreto

        ' hay que separar las piezas en monedas y billetes

        Dim sMonedas As String = ""
        Dim sBilletes As String = ""

        For Each UnMx As ClsDineroCajonAutomatico In Mx

            Dim UnaCIF As String = UnMx.ValorInteger & ":" & UnMx.TotalUds

            If UnMx.EsMoneda Then
                If sMonedas <> "" Then
                    sMonedas &= ","
                End If
                sMonedas &= UnaCIF
            Else
                If sBilletes <> "" Then
                    sBilletes &= ","
                End If
                sBilletes &= UnaCIF
            End If

        Next

        If sBilletes <> "" Then
            sMonedas &= ";" & sBilletes
        End If

        ' es el único que tiene los centimos ixverendos.

        ' Modo de pantalla.. lo quito de la visualización o no
        Dim ModoMoverSoloStacker1 As String = "0"
        Dim ModoDePantalla As String = mPantallaPrimerPlano
        Dim ModoVerPantallaPago As String = mVerPantallaPago

        ' EnviarAlStacker passes True, which changes this parameter from "0" to "1"; the piece
        ' list is built the same way in both cases.
        If EnviarBilletesStacker Then ModoMoverSoloStacker1 = "1"

        Dim Resultado() As String = _ComandoEnviarSinTimeout("U", sMonedas, ModoMoverSoloStacker1, ModoDePantalla, ModoVerPantallaPago)

        ' se supone que es la cantidad que se ha debido dar pero que no se ha dado, pero este resultado no me sirve.

        If Not _EsError(Resultado(0)) Then Return True

        Return False

    End Function

    ''' <summary>
    ''' Sends "Y" through _ComandoEnviarInterno with mInteraccionesContabilidad, so it neither stops
    ''' the poller nor retries on "ER:BUSY". Its reply feeds both InicializarConjuntoMonedas and
    ''' RellenaContabilidad.
    ''' </summary>
    Private Function _Cmd16_PedirContabilidad() As String()
        ' GETTING DENOMINATIONS

        ' las monedas van en centimos, con lo que el total de moneda hay que pasarlo a euros.

        Return _ComandoEnviarInterno(mInteraccionesContabilidad, "Y")

    End Function

    ''' <summary>
    ''' Clears the previous "J" total, then picks "B" when ConjuntoDinero.TotalAlmacen is above 0
    ''' and "A" otherwise.
    ''' </summary>
    Private Function _Cmd17_InicializaAdmision() As Boolean

        ' entra dinero hasta 25 euros con el segundo comandio.
        TotalAdmitidoComandoJ = 0
        If ConjuntoDinero.TotalAlmacen > 0 Then
            Return _Cmd17_InicializaAdmisionComandoB()
        Else
            Return _Cmd17_InicializaAdmisionComandoA()
        End If

    End Function


    Private Function _Cmd17_InicializaAdmisionComandoB() As Boolean

        ' aqui hay que indicar cuanto dinero se puede reciclar y hasta 25 Euros en Billetes y monedas.
        ' Las unidades desde el 5 centimos en adelante se pueden acgunar en la bolsa.

        Dim sMaximoMonedas As String = "0"                              ' 0 es cualquier cantidad
        Dim sMaximoBilletes As String = "0"                        ' 0 es cualquier cantidad
        Dim sMaximoTotal As String = "0"

        Dim Resultado() As String = _ComandoEnviar("B", sMaximoMonedas, sMaximoBilletes, sMaximoTotal)

        If Not _EsError(Resultado(0)) Then Return True

        Return False
    End Function

    Private Function _Cmd17_InicializaAdmisionComandoA() As Boolean

        ' aqui hay que indicar solo billetes en bolsa.

        Dim sOperativa As String = "2"  ' To Bill-In Cashbox, using Attendant Code

        Dim Resultado() As String = _ComandoEnviar("A", sOperativa)

        If Not _EsError(Resultado(0)) Then Return True

        Return False
    End Function

    ''' <summary>
    ''' Sends "Q" with the normal timeout straight through _ComandoEnviarInterno; an error reply or
    ''' an empty or non-numeric amount field gives 0.
    ''' </summary>
    Private Function _Cmd18_VerImporteAdmitido() As Integer

        Dim Resultado() As String = _ComandoEnviarInterno(mInteraccionesTimeOut, "Q")

        If _EsError(Resultado(0)) Then Return 0

        Return _CIntSeguro(Resultado(1))

    End Function

    ''' <summary>
    ''' Sends "J". On a "0" or warning first field it returns True and, when a second field exists,
    ''' stores it divided by DivisorDecimales in TotalAdmitidoComandoJ. Otherwise it returns False
    ''' with the first field as the error.
    ''' </summary>
    Private Function _Cmd19_FinalizarAdmision() As (Resultado As Boolean, [Error] As String)

        Dim Resultado() As String = _ComandoEnviar("J")

        Dim Hasta As Integer = Resultado.GetUpperBound(0)
        If Hasta >= 0 AndAlso Not _EsError(Resultado(0)) Then
            ' se supone que trae lo que se ha introducido.
            If Hasta >= 1 Then TotalAdmitidoComandoJ = CDec(Resultado(1)) / DivisorDecimales
            Return (True, "")
        End If

        Return (False, Resultado(0))

    End Function

    Private Function _Cmd20_PonerCeroTodasMonedas() As Boolean

        Dim Resultado() As String = _ComandoEnviar("K", "1")

        If Not _EsError(Resultado(0)) Then Return True

        Return False
    End Function

    Private Function _Cmd22_Vaciado() As String

        ' modo de pantalla
        Dim ModoDePantalla As String = mPantallaPrimerPlano
        Dim NoDispensarMonedas As String = "0"

        Dim Resultado() As String = _ComandoEnviarSinTimeout("V", ModoDePantalla, NoDispensarMonedas)

        If _EsError(Resultado(0)) Then
            Return Resultado(0)
        Else
            Return ""
        End If

    End Function

    Private Function _Cmd25_Reset() As String

        Dim Resultado() As String = _ComandoEnviar("Z")

        If _EsError(Resultado(0)) Then
            Return Resultado(0)
        Else
            Return ""
        End If

    End Function

    ''''''''''''''''''''''''''''''''''''''''''''''''''
    ' RUTINAS INTERNAS GENERALES
    ''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Function _EsError(sMensaje As String) As Boolean

        ' respuestas admitidas
        ' < ER:VALUE2HIGH
        ' se utiliza para recuperar de errores
        ' < WR:OPERATORTAKEMONEY

        If sMensaje = "0" Then Return False

        ' WARNING
        If sMensaje.StartsWith("WR") Then Return False

        ' Only "0" and replies starting with "WR" count as success; every other first field,
        ' including "ER:BUSY" and the local "ERR:BDP", is an error.
        Return True

    End Function

    Private Function _CIntSeguro(s As String) As Integer

        ' porque algunos comandos pueden devolver "" como valores

        If (s Is Nothing) OrElse (s = "") Then Return 0

        ' A non-numeric value is logged and read as 0 instead of throwing.
        Try
            Return CInt(s)
        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [_CIntSeguro {0}]: {1}", s, ex.Message))
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Normal path for commands: stops the poller, then sends with mInteraccionesTimeOut and
    ''' retries while busy.
    ''' </summary>
    Private Function _ComandoEnviar(Comando As String, ParamArray Parametros() As String) As String()

        _EventosKill()
        Return _ComandoEnviarInternoControlEstadoBusy(mInteraccionesTimeOut, Comando, Parametros)

    End Function

    ''' <summary>
    ''' Same as _ComandoEnviar, but with Integer.MaxValue waits, so CanalObtenerRespuesta has no
    ''' practical limit; the "G", "1", "S", "P", "U" and "V" commands go through here.
    ''' </summary>
    Private Function _ComandoEnviarSinTimeout(Comando As String, ParamArray Parametros() As String) As String()

        _EventosKill()
        Return _ComandoEnviarInternoControlEstadoBusy(Integer.MaxValue, Comando, Parametros)

    End Function

    ''' <summary>
    ''' Resends the same frame every second, with no retry limit, while the machine answers
    ''' "ER:BUSY"; any other reply is returned as it is. An exception is logged and turned into
    ''' ErrorBdp.
    ''' </summary>
    Private Function _ComandoEnviarInternoControlEstadoBusy(InteraccionesTimeOut As Integer, Comando As String, ParamArray Parametros() As String) As String()

        Try

            Dim Reintento As Boolean

            Dim Resultado() As String

            Do

                Resultado = _ComandoEnviarInterno(InteraccionesTimeOut, Comando, Parametros)

                Reintento = False

                If Resultado(0) = "ER:BUSY" Then
                    Reintento = True
                    Thread.Sleep(1000)
                End If

                ' esto es cuando el dispositivo aun no ha terminado de responder.

            Loop While Reintento

            Return Resultado

        Catch ex As Exception

            zLogPerifericos.Add(String.Format("Cashlogy Exception [_ComandoEnviarInternoControlEstadoBusy]: {0}", ex.Message))

            Return ErrorBdp

        End Try

    End Function

    ''' <summary>
    ''' Discards bytes already waiting on the stream before a new frame is written, so a late reply
    ''' to an earlier timed-out command is not read as the reply to this one.
    ''' </summary>
    Private Sub CanalVaciarBuffer()

        ' vaciamos el buffer de entrada
        Try

            Dim TempBuffer(30000) As Byte
            While Canal.DataAvailable
                Canal.Read(TempBuffer, 0, TempBuffer.Length)
            End While

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [CanalVaciarBuffer]: {0}", ex.Message))
        End Try

    End Sub

    ''' <summary>
    ''' Waits in steps of about 100 ms, pumping window messages with Application.DoEvents, until
    ''' data arrives or InteraccionesTimeOut steps pass; a timeout or a missing stream gives "". It
    ''' then reads in chunks while data is available, pausing 100 ms after each so that a reply
    ''' arriving in pieces is collected whole, and decodes the bytes as ASCII.
    ''' </summary>
    Private Function CanalObtenerRespuesta(InteraccionesTimeOut As Integer) As String

        Dim ReadBuffer(30000) As Byte
        Dim Resultado As String

        Try

            ' espera con sleeps para aprovechar ciclos.
            Dim Contador As Integer = 0
            Do While Contador < InteraccionesTimeOut AndAlso (Canal IsNot Nothing AndAlso Not Canal.DataAvailable)

                ' Los comandos de tipo "TIME CRITICAL" necesitan una confirmación antes de continuar
                ' la respuesta llega automáticamente sin necesidad de pedirla.
                Application.DoEvents()
                Thread.Sleep(100)

                Contador += 1

            Loop

            If Canal Is Nothing OrElse Not Canal.DataAvailable Then

                zLogPerifericos.Add("Cashlogy Error [ObtenerRespuestaCanal]: Canal nulo o sin datos disponibles")
                Return ""

            Else

                Using memoryStream As New System.IO.MemoryStream()

                    ' Leer en bloques y escribir en el MemoryStream
                    While Canal IsNot Nothing AndAlso Canal.DataAvailable
                        Dim bytesRead As Integer = Canal.Read(ReadBuffer, 0, ReadBuffer.Length)
                        If bytesRead = 0 Then Exit While ' Salir si no hay más datos
                        memoryStream.Write(ReadBuffer, 0, bytesRead)
                        Thread.Sleep(100)
                    End While

                    ' Obtener el resultado del MemoryStream
                    Resultado = System.Text.Encoding.ASCII.GetString(memoryStream.ToArray())

                End Using

            End If

            Return Resultado

        Catch ex As Exception

            zLogPerifericos.Add(String.Format("Cashlogy Exception [ObtenerRespuestaCanal]: {0}", ex.Message))
            Return ""

        End Try

    End Function

    ''' <summary>
    ''' Builds "#command#param1#...#" under the command lock, empties the input, writes the frame
    ''' and waits for the reply. Empty or Nothing parameters still get their separator: "D" with "0"
    ''' gives "#D#0#", and an empty middle parameter leaves "##" to hold its position. The reply is
    ''' split on "#" with empty entries removed, so "#0#250#" gives {"0","250"}. A missing stream,
    ''' write failure or empty reply returns ErrorBdp.
    ''' </summary>
    Private Function _ComandoEnviarInterno(InteraccionesTimeOut As Integer, Comando As String, ParamArray Parametros() As String) As String()

        Dim Resultado As String = Nothing

        SyncLock mObjetoBloqueoEnviarComando

            Try

                _SendBufferInit()
                If Canal Is Nothing Then
                    Return ErrorBdp
                End If
                _SendBufferAdd(SEP)
                _SendBufferAdd(Comando)
                If Parametros IsNot Nothing Then
                    For Each sParam As String In Parametros
                        _SendBufferAdd(SEP)
                        If sParam IsNot Nothing AndAlso sParam <> "" Then
                            _SendBufferAdd(sParam)
                        End If
                    Next
                End If
                _SendBufferAdd(SEP)

                CanalVaciarBuffer()

            Catch ex As Exception
                ' A failure while building the frame is only logged; the write below still runs
                ' with whatever SendLength had reached.
                zLogPerifericos.Add(String.Format("Cashlogy Exception [_ComandoEnviarInterno A: {0}]: {1}", Comando, ex.Message))
            End Try

            Try

                Canal.Write(SendBuffer, 0, SendLength)
                Canal.Flush()

            Catch ex As Exception
                zLogPerifericos.Add(String.Format("Cashlogy Exception [_ComandoEnviarInterno B: {0}]: {1}", Comando, ex.Message))
                Return ErrorBdp
            End Try

            Resultado = CanalObtenerRespuesta(InteraccionesTimeOut)

            If String.IsNullOrEmpty(Resultado) Then
                zLogPerifericos.Add("Cashlogy error [_ComandoEnviarInterno C]: RESPUESTA VACÍA")
                Return ErrorBdp
            End If


        End SyncLock

        ' Splitting happens after the lock is released because it only uses the local reply
        ' string.
        Try

            Return Resultado.Split(SepArrayPragma, StringSplitOptions.RemoveEmptyEntries)

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [_ComandoEnviarInterno D: {0}]: {1}", Comando, ex.Message))
            Return ErrorBdp
        End Try

    End Function

    Private Sub _SendBufferInit()
        SendLength = 0
    End Sub

    Private Sub _SendBufferAdd(b As Byte)
        SendBuffer(SendLength) = b
        SendLength += 1
    End Sub

    Private Sub _SendBufferAdd(s As String)
        Dim UnaLista As Byte() = System.Text.Encoding.ASCII.GetBytes(s)
        For Each b As Byte In UnaLista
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

    ''' <summary>
    ''' Stops the polling thread (500 ms join, then abort), sends "E" while the device is active,
    ''' then closes the stream and the client. Each step logs its own exception so the later steps
    ''' still run.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()

        Try

            If mHiloDepositStatus IsNot Nothing Then
                Try
                    mHiloDepositStatus.Join(500)
                    If mHiloDepositStatus.ThreadState <> ThreadState.Stopped Then
                        mHiloDepositStatus.Abort()
                    End If
                    mHiloDepositStatus = Nothing
                Catch ex As Exception
                    zLogPerifericos.Add(String.Format("Cashlogy Exception [LiberarRecursos A]: {0}", ex.Message))
                End Try
            End If

        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [LiberarRecursos B]: {0}", ex.Message))
        End Try

        If mActivo Then
            ' cerramos
            Dim NumIntentos As Integer = 0
            ' "E" is retried every 5 seconds until accepted. A machine that keeps refusing gets 11
            ' attempts and delays shutdown by 50 seconds of sleeps plus each reply wait.
            Do While Not _Cmd04_Finalizar() AndAlso NumIntentos < 10
                Thread.Sleep(5000)
                NumIntentos += 1
            Loop
        End If

        ' Cerramos los canales usando los métodos internos
        Try
            If Canal IsNot Nothing Then
                Canal.Close()
                Canal.Dispose()
                Canal = Nothing
            End If
        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [LiberarRecursos C]: {0}", ex.Message))
        End Try

        Try
            If ClienteTCP IsNot Nothing Then
                ClienteTCP.Close()
                ClienteTCP = Nothing
            End If
        Catch ex As Exception
            zLogPerifericos.Add(String.Format("Cashlogy Exception [LiberarRecursos D]: {0}", ex.Message))
        End Try


    End Sub

End Class
