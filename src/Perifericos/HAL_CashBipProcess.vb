Option Explicit On
Option Infer On

Imports System.Net.Sockets
Imports System.Threading

Public Class HAL_CashBipProcess : Inherits HAL_CajonAutomatico


    'Compilados 25/01/2024 - 22:20

#Region "Propiedades y atributos"
    Public Shared DefaultPathBipProcessExe As String = "C:\BIPPROCESS\TPVSERVICE\TPVService.exe"

    'Configuracion desde conexiones.txt o tabla PeriferiCaj a traves de drCajonAutomatico
    Private Servidor As String
    Private Puerto As Integer
    Private PathBipProcessExe As String

    'Canal de comunicacion TCP/IP
    Private ClienteTCP As TcpClient
    Private Canal As NetworkStream

    'Para informacion del driver
    Dim VersionDriver As String
    ''' <summary>
    ''' Reused by every command and only written inside the SyncLock. Bytes past SendLength are
    ''' stale.
    ''' </summary>
    Dim SendBuffer(10000) As Byte
    Dim SendLength As Integer

    ''' <summary>
    ''' Serialises the UI thread and the deposit polling thread on the single socket.
    ''' </summary>
    Private mObjetoBloqueoEnviarComando As New Object 'Mutex para que sea seguro tener un hilo de eventos en paralelo
    Private mEsperandoRespuesta As Boolean 'Un comando espera respuesta en este momento

    Private DivisorDecimales As Decimal     'Para convertir BDP a decimales de dinero
    'Hilo para DepositStatus
    Dim mEventoDepositStatus As Boolean
    Dim mHiloDepositStatus As System.Threading.Thread
    Dim mUltimoValorDeposit As Integer      'Ultimo valor admitido para la entrada

    'Hilo para verificacion pausa en dispense
    Dim mEventoDispenseStatus As Boolean
    Dim mHiloDispenseStatus As System.Threading.Thread

    Dim mCantidadPagada As Decimal
    Dim mCantidadPorPagar As Decimal

    ''' <summary>
    ''' Counted in iterations of about 100 ms each, so 500 is about 50 s and 1800 is about 180 s.
    ''' </summary>
    Dim mInteraccionesTimeOut As Integer = 500  'n interacciones  to disptach timeout
    Dim minteraccionesTimeOutInicial1 As Integer = 1800 'Timeout de inicio ( n interacciones  to dispatch timeout)
    Dim minteraccionesTimeOutInicial2 As Integer = 1800  ' Timeout de inicio ( n interacciones  to dispatch timeout)

    Dim mPantallaPrimerPlano As String = "1" 'Modo pantalla sobre ingenico cuando el TIO mete/saca billetes 1- grades 0 - Pequenio
    Dim mPantallaSinVisualizacion As String = "2" 'Modo pantalla sobre ingenico cuando el TIO mete/saca billetes 1- grades 0 - Pequenio
    Dim mVerPantallaPago As String = "0"

#End Region

#Region "Inicializacion"
    'Constructor
    Public Sub New(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas() As DataRow)
        MyBase.New(nDecimales, drCajonAutomatico)

        ' Converts device integer amounts to money. With nDecimales = 2 the divisor is 100.
        DivisorDecimales = CDec(Math.Pow(10, nDecimales))
        mAdmiteBackOffice = True

        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(17508)) 'Creando dispositivo Billetero BIP PROCESS

        Try
            If drCajonAutomatico IsNot Nothing Then
                Servidor = drCajonAutomatico.Item("BipProcessIP")
                Puerto = drCajonAutomatico.Item("BipProcessPort")
                PathBipProcessExe = drCajonAutomatico.Item("BipProcessPath")

            End If
            'Si no se informa servidor o puerto, anadir valor por defecto
            If Servidor Is Nothing OrElse Servidor = "" Then Servidor = "127.0.0.1"
            If Puerto = 0 Then Puerto = 8092
            If PathBipProcessExe Is Nothing OrElse PathBipProcessExe = "" Then PathBipProcessExe = DefaultPathBipProcessExe

            'Pregutamos por el tpvService
            'Existe el fichero ? 
            'Despues comprobamos si el servicio esta corriendo

            If My.Computer.FileSystem.FileExists(PathBipProcessExe) Then
                ' The service is started every time and the connection is retried for up to
                ' minteraccionesTimeOutInicial2 attempts. If nothing is listening by then,
                ' TcpClient throws and the message becomes ErrorCreacionDispositivo.
                Process.Start(PathBipProcessExe)

                Dim nIntentoConexion As Integer = 0
                Do
                    Try
                        ClienteTCP = New TcpClient(Servidor, Puerto)
                        Exit Do
                    Catch exConexion As SocketException
                        nIntentoConexion += 1
                        If nIntentoConexion >= minteraccionesTimeOutInicial2 Then Throw
                        System.Threading.Thread.Sleep(100)
                    End Try
                Loop
                Canal = ClienteTCP.GetStream()
            Else
                ErrorCreacionDispositivo = Traducs.Traducs.Traduc(17509) 'Servidor BipProcess no reconocido en este ordenador
            End If


        Catch ex As Exception
            '%1  Error Creando dispositivo Billetero Bip Process: %2
            ErrorCreacionDispositivo = String.Format(Traducs.Traducs.Traduc(17510), ex.Message)
        End Try

        ' Enabling runs only when the file check and connection succeeded. The coin set is loaded
        ' only if mActivo is set after enabling.
        If ErrorCreacionDispositivo = "" Then
            'Habilitar
            ErrorCreacionDispositivo = Me.Habilitar(True)
            If mActivo Then Me.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
        End If

        If ErrorCreacionDispositivo = "" Then
            mActivo = True
        Else
            mActivo = False
            ' On any creation error "C" is sent and the socket is closed. mActivo stays False.
            LiberarRecursos()
        End If

        FormEspera.Ocultar()
    End Sub

    ''' <summary>
    ''' Enabling always forces the accounting to be read again. "Z" waits up to
    ''' minteraccionesTimeOutInicial1 iterations, about 180 s.
    ''' </summary>
    Public Overrides Function Habilitar(b As Boolean) As String
        Try
            If b Then
                Contabilidad_DebeActualizarse = True
                Dim Ok As Boolean = _Kmd01_InicializarMaquina()
                MyBase.Habilitar(Ok)
                If Not Ok Then Return Traducs.Traducs.Traduc(17511) 'Error en inicializacion billetero BipProcess'Inicializacion Bip-Process fallida!!
            Else
                _Kmd04_Finalizar()
                MyBase.Habilitar(False)
            End If
        Catch ex As Exception
            MyBase.Habilitar(False)
            Return ex.Message
        End Try
        Return ""
    End Function

    Public Overrides Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas() As DataRow)
        Dim Campo As Integer
        ' With two decimals these integer values are the coins 0.01 to 2 and the notes 5 to 500.
        ' They are the same denominations that _Kmd27 sends by decimal value.
        Dim CamposMonedas() = {1, 2, 5, 10, 20, 50, 100, 200}             ' Monedas
        Dim CamposBilletes() = {500, 1000, 2000, 5000, 10000, 20000, 50000}    ' Billetes

        'Pagables y ambas
        For Each Campo In CamposMonedas
            With ConjuntoDinero.AddInteger(Campo)
                .EsMoneda = True
                .Pagable = True
                .Cobrable = True
            End With
        Next

        For Each Campo In CamposBilletes
            With ConjuntoDinero.AddInteger(Campo)
                .EsBillete = True
                .Pagable = True
                .Cobrable = True
            End With
        Next

        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
    End Sub

    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()
        'Nada. Todo esta configurado en biblioteca BDP
        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub

    ''' <summary>
    ''' Totals are zeroed first, so denominations missing from the reply stay at 0. If the reply is
    ''' an error, the totals stay zero and the accounting is not marked done.
    ''' </summary>
    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)
        If Not mActivo OrElse Not Contabilidad_DebeActualizarse Then Exit Sub

        'Seteamos los totales a 0
        For Each M In Me.ConjuntoDinero.ListaDinero
            M.TotalAlmacenUds = 0
            M.TotalStackerUds = 0
            M.TotalUds = 0
        Next

        'Pedimos contabilidad por dispositivo
        Dim Params() As String = _Kmd16_PedirContabilidad()
        If Not Params Is Nothing Then
            If Not _EsError(Params(0)) Then
                For Each M In Me.ConjuntoDinero.ListaDinero
                    _ActualizaContabilidadMoneda(M, Params)
                Next
                Contabilidad_RealizadaOK()
            End If
        End If
    End Sub

    'Estados internos para la maquina de estados de analisis de la respuesta a eSTBL
    Private Enum EstadoAnalizador
        Inicial
        IdentificadoDispositivo
        IdentificadaMonedaAlmacen
        EsperandoStacker
        IdentificadaMonedaStacker
    End Enum


    ''' <summary>
    ''' Params is the "U" reply, and Params(0) is the status. Each token starting with "ID" begins a
    ''' device section and resets the pair counter. After it, odd positions are denominations and
    ''' even positions are unit counts. The first count matching M in a section goes to almacen, and
    ''' a second match in the same section goes to stacker. A match in a later section adds to
    ''' almacen again. Example: {"T","ID..","5","3","5","2"} for a 5 gives almacen 3 and stacker 2,
    ''' total 5.
    ''' </summary>
    Private Sub _ActualizaContabilidadMoneda(M As ClsDineroCajonAutomatico, Params() As String)
        Dim Estado As EstadoAnalizador = EstadoAnalizador.Inicial

        Dim n As Integer
        Dim indexParam As Integer
        Dim EsNumero As Boolean     'El que toque ahora es numerico ?
        Dim EsValor As Boolean      'El que toque es un valor ?

        For Each sparam In Params
            indexParam = indexParam + 1
            If indexParam Mod 2 = 0 Then
                EsNumero = False
                EsValor = True
            Else
                EsNumero = True
                EsValor = False
            End If

            If sparam.StartsWith("ID") Then
                Estado = EstadoAnalizador.IdentificadoDispositivo
                indexParam = 0

            ElseIf Estado = EstadoAnalizador.IdentificadoDispositivo AndAlso EsNumero Then
                ' An unparseable denomination gives 0 and so matches no real coin or note.
                If CDecBdp(sparam) = M.ValorDecimal Then Estado = EstadoAnalizador.IdentificadaMonedaAlmacen

            ElseIf Estado = EstadoAnalizador.IdentificadaMonedaAlmacen AndAlso EsValor Then
                n = _CIntSeguro(sparam)
                ' Negative counts are clamped to 0 so they cannot lower the totals.
                If n < 0 Then n = 0
                M.TotalAlmacenUds += n
                M.TotalUds += n 'Para que lo ponga solo en almacen y quede pendiente de enviar a stacker. Si ya lo has enviado a stacker, por alguna causa externa, aparecera la siguiente denominacion
                Estado = EstadoAnalizador.EsperandoStacker

            ElseIf Estado = EstadoAnalizador.EsperandoStacker AndAlso EsNumero Then
                If CDecBdp(sparam) = M.ValorDecimal Then Estado = EstadoAnalizador.IdentificadaMonedaStacker

            ElseIf Estado = EstadoAnalizador.IdentificadaMonedaStacker AndAlso EsValor Then
                n = _CIntSeguro(sparam)
                If n < 0 Then n = 0
                M.TotalStackerUds += n
                M.TotalUds += n
                Estado = EstadoAnalizador.Inicial

            End If

        Next
    End Sub

#End Region

#Region "Operaciones con el dispensador"

    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
        If Not mActivo Then Return Traducs.Traducs.Traduc(4010)
        mEventoTotalCambioAutomatico = 0
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)
        Dim sError As String = Me.DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If sError <> "" Then Return sError

        Try
            If _Kmd17_InicializaAdmision() Then
                ' Polling starts only after "D" succeeds. It must start afterwards because sending
                ' "D" through _ComandoEnviar kills any running poller.
                _EventosArrancarDepositStatus()
                Return ""
            Else
                Return "ERROR BEGIN DEPOSIT"
            End If
        Catch ex As Exception
            'No ha podido activar la entrada de monedero
            Return Traducs.Traducs.Traduc(4094)
        End Try

    End Function

    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        ' The flag is set even when inactive, so the next RellenaContabilidad rereads the counts.
        Contabilidad_DebeActualizarse = True          'Cuando quitas los cassettes, tenemos que volver a leer la contabilidad
        If Not mActivo Then Return Traducs.Traducs.Traduc(4010)
        Try
            If Not _Kmd19_FinalizarAdmision() Then Return Traducs.Traducs.Traduc(4094)
        Catch ex As Exception
            'No ha podido detener la entrada de monedero
            Return Traducs.Traducs.Traduc(4094)
        End Try

        Return ""
    End Function

    Public Overrides Function ExistePagoConGUIpropio() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Pago directo sin comprobar que existe la cantidad. Se utiliza con las monedas y billetes virtuales
    ''' </summary>
    ''' <param name="Cantidad"></param>
    ''' <returns></returns>
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String
        Try
            Dim CantidadEntera As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)

            mCantidadPagada = 0
            mCantidadPorPagar = CantidadEntera

            'este proceso nos lanzara por HayCambios. Cuando hemos terminado se lanza evPagoDirectoFinalizado()
            If Not _Kmd14_Dispensar(CantidadEntera, CambiosAnyadidos) Then
                Contabilidad_DebeActualizarse = True
                Return "ERROR DISPENSE"
            End If

        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True          'Cuando quitas los cassettes, tenemos que volver a leer la contabilidad
        Return ""
    End Function

    Public Overrides Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion) As String
        Try

            If Not _Kmd27_DispensarPorDenominacion(Mx, False) Then
                Contabilidad_DebeActualizarse = True
                Return "ERROR DISPENSE"
            End If

            'este proceso nos lanzara por HayCambios. Cuando hemos terminado se lanza evPagoDirectoFinalizado()

        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True          'Cuando quitas los cassettes, tenemos que volver a leer la contabilidad
        Return ""
    End Function

    Public Overrides Function Reiniciar() As String
        Dim sError As String = _Kmd25_Reset()
        Return sError
    End Function

    Public Overrides Function EnviarAlStacker() As String
        'Devuelve la lista de aquellos importes y cantidades que no se han podido enviar al stacker por falta de espacio o incompatibilidad de denominaciones

        Dim sMensajeError As String = ""
        Dim LM As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroToStack()
        If LM Is Nothing OrElse LM.Count = 0 Then Return ""

        ' An empty or null list returns "" without sending anything.
        Dim ok As Boolean = _Kmd27_DispensarPorDenominacion(LM, True)
        If Not ok Then
            Return Traducs.Traducs.Traduc(17512) 'Error al llevar billetes al stacker, posiblemente hay mas billetes en la caja automatica que en el stacker
        End If

        Return sMensajeError
    End Function

    Protected Overrides Function EnviarAlStackerTodo() As String
        Dim sError As String = _Kmd22_Vaciado()
        Return sError
    End Function

    Public Overrides Function VaciarStacker() As String
        Dim sError As String = _Kmd09_VaciarStacker()
        Return sError
    End Function

    Public Overrides Function BackOffice() As (String, Boolean, Decimal, Decimal)
        Dim sError As String = _Kmd03_BackOffice()
        Return (sError, False, 0, 0)
    End Function

#End Region

#Region "Rutinas de eventos"

    ''' <summary>
    ''' The polling thread gets 500 ms to see the cleared flag. A poll of "E" can wait up to
    ''' mInteraccionesTimeOut iterations, so a thread that is still running is aborted. When the
    ''' flag is already False, nothing is done.
    ''' </summary>
    Private Sub _EventosKill()
        If Me.mEventoDepositStatus Then
            Me.mEventoDepositStatus = False
            If Me.mHiloDepositStatus IsNot Nothing Then
                Try
                    Me.mHiloDepositStatus.Join(500)
                    If Me.mHiloDepositStatus.ThreadState <> System.Threading.ThreadState.Stopped Then Me.mHiloDepositStatus.Abort()
                    Me.mHiloDepositStatus = Nothing
                    '% "Se ha matado el hilo de evento"
                Catch ex As Exception
                End Try
            End If
        End If

    End Sub

    'Hilo para hacer los eventos de entrada de dinero
    Private Sub _EventosArrancarDepositStatus()
        ' The last value is reset so that the first positive amount of a new admission raises an
        ' event.
        mUltimoValorDeposit = 0
        Me.mEventoDepositStatus = True
        mHiloDepositStatus = New Threading.Thread(AddressOf _EventosRutinaDepositStatus)
        mHiloDepositStatus.Start()
    End Sub

    Private Sub _EventosRutinaDepositStatus()
        Dim sError As String

        Try
            Dim n As Integer
            Do While mEventoDepositStatus
                n = _Kmd18_VerImporteAdmitido()
                ' An event is raised only when the total grows. Equal or lower readings, including
                ' the 0 returned on a failed poll, are ignored. With two decimals, n = 1250 is
                ' reported as 12.5.
                If n > mUltimoValorDeposit Then
                    Me.zLanzarHayEntradaDinero(n / DivisorDecimales)
                    mUltimoValorDeposit = n
                End If
                System.Threading.Thread.Sleep(200)
            Loop
        Catch ex As Exception
            sError = ex.Message
        End Try
    End Sub

#End Region

#Region "Rutinas KMD"

    Private Function _Kmd01_InicializarMaquina() As Boolean
        Dim Params() As String

        Params = _ComandoEnviarInterno(Me.minteraccionesTimeOutInicial1, "Z")
        ' On success Params(1) is kept as VersionDriver. On failure "C" is sent so the service is
        ' not left half initialised.
        If Params(0) = "T" Then
            VersionDriver = Params(1)
            Return True
        Else
            _Kmd04_Finalizar()
            Return False
        End If
    End Function

    ''' <summary>
    ''' All nine flags are sent as "1". The reply is awaited without a limit.
    ''' </summary>
    Private Function _Kmd03_BackOffice() As String
        Const VaciadoParcial As Boolean = True
        Const VaciadoTotal As Boolean = True
        Const FlushDEPValues As Boolean = True   'Descargamos los importes pendientes para depositar 
        Const FlushStackerValues As Boolean = True
        Const ReCalcTotalDepositDevice As Boolean = True
        Const ReCalcTotalSystem As Boolean = True
        Const ReCalcTotalStackerDevice As Boolean = True
        Const ReCalcTotalCassetteDevice As Boolean = True  'Solo reconstruye el total
        Const InicializaSlotCassetes = True 'Inicializa la contabilidad a 0
        Dim Params() As String = _ComandoEnviarSinTimeout("H", _
                                                    _BoolToString(VaciadoParcial), _
                                                     _BoolToString(VaciadoTotal), _
                                                      _BoolToString(FlushDEPValues), _
                                                       _BoolToString(FlushStackerValues), _
                                                        _BoolToString(ReCalcTotalDepositDevice), _
                                                         _BoolToString(ReCalcTotalSystem), _
                                                          _BoolToString(ReCalcTotalStackerDevice), _
                                                           _BoolToString(ReCalcTotalCassetteDevice), _
                                                            _BoolToString(InicializaSlotCassetes))


        If _EsError(Params(0)) Then
            Return Params(0)
        End If

        Return ""
    End Function

    Private Function _Kmd04_Finalizar() As Boolean
        Dim Params() As String

        Params = _ComandoEnviar("C")
        If Not _EsError(Params(0)) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function _Kmd09_VaciarStacker() As String
        Dim Params() As String
        Dim VisualizacionActiva As String
        VisualizacionActiva = mPantallaPrimerPlano

        Params = _ComandoEnviarSinTimeout("A", VisualizacionActiva)
        If _EsError(Params(0)) Then
            Return Params(0) 'Devuelve el error
        End If

        Return ""
    End Function

    Private Function _Kmd14_Dispensar(CantidadEntera As Integer, ByRef CambiosAnyadidos As Decimal) As Boolean
        Dim Params() As String
        Dim Cantidad As String
        Dim VisualizacionActiva As String
        Cantidad = CantidadEntera.ToString
        VisualizacionActiva = mPantallaPrimerPlano

        ' The frame is "#M#<amount>#<display mode>#". The amount is the integer value produced by
        ' DecimalToInteger.
        Params = _ComandoEnviarSinTimeout("M", Cantidad, VisualizacionActiva)
        If _EsError(Params(0)) Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Function _Kmd27_DispensarPorDenominacion(Mx As List(Of ClsDineroCajonAutomatico), EnviarBilletesStacker As Boolean) As Boolean
        Dim ConjuntoPagar As New ClsConjuntoDinero(ConjuntoDinero.NumDecimalesMoneda)
        ConjuntoPagar.ListaDinero = Mx

        Dim uds001 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 0.01D)
        Dim uds002 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 0.02D)
        Dim uds005 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 0.05D)

        Dim uds010 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 0.1D)
        Dim uds020 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 0.2D)
        Dim uds050 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 0.5D)

        Dim uds100 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 1)
        Dim uds200 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 2)
        Dim uds500 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 5)
        Dim uds1000 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 10)
        Dim uds2000 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 20)
        Dim uds5000 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 50)
        Dim uds10000 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 100)
        Dim uds20000 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 200)
        Dim uds50000 As Integer = UdsPorDenominacionDecimal(ConjuntoPagar, 500)


        ' Fifteen denomination/units pairs are always sent, with "," as the decimal separator
        ' whatever the culture. A denomination that is absent from Mx is sent with 0 units.
        Dim sParamsDispensado As String = $"0,01#{uds001}#0,02#{uds002}#0,05#{uds005}#0,1#{uds010}#0,2#{uds020}#0,5#{uds050}#1#{uds100}#2#{uds200}#5#{uds500}#10#{uds1000}#20#{uds2000}#50#{uds5000}#100#{uds10000}#200#{uds20000}#500#{uds50000}"

        ' "1" sends the listed notes to the stacker, used by EnviarAlStacker. "0" dispenses them
        ' as a payment.
        Dim sEnviarGaveta As String = "0"
        If EnviarBilletesStacker Then sEnviarGaveta = "1"

        'Normal
        Dim Params() As String = _ComandoEnviarSinTimeout("5", sEnviarGaveta, sParamsDispensado)

        If _EsError(Params(0)) Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Function _Kmd16_PedirContabilidad() As String()
        Dim Params() As String = _ComandoEnviarInterno(mInteraccionesTimeOut, "U")
        If _EsError(Params(0)) Then
            Return Nothing
        End If
        Return Params
    End Function

    Private Function _Kmd17_InicializaAdmision() As Boolean
        Dim Params() As String
        Params = _ComandoEnviar("D")
        If Not _EsError(Params(0)) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' This runs on the polling thread, so it must call _ComandoEnviarInterno directly. Going
    ''' through _ComandoEnviar would kill the thread that is making the call.
    ''' </summary>
    Private Function _Kmd18_VerImporteAdmitido() As Integer
        Dim Params() As String
        Params = _ComandoEnviarInterno(mInteraccionesTimeOut, "E")
        If (Params IsNot Nothing) AndAlso (Params.GetUpperBound(0) >= 1) AndAlso Not _EsError(Params(0)) Then
            ' A non-numeric amount throws here, and the exception ends the polling loop.
            Return CInt(Params(1))
        Else
            Return 0
        End If
    End Function

    Private Function _Kmd19_FinalizarAdmision() As Boolean
        Dim Params() As String
        Params = _ComandoEnviar("F")
        If Not _EsError(Params(0)) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function _Kmd22_Vaciado() As String
        Dim Params() As String = _ComandoEnviarSinTimeout("8")
        If _EsError(Params(0)) Then
            Return Params(0)
        End If
        Return ""
    End Function

    Private Function _Kmd25_Reset() As String
        Dim Params() As String = _ComandoEnviar("B")
        If _EsError(Params(0)) Then
            Return Params(0)
        End If
        Return ""

    End Function

    'Porque no han dicho "Erroneas"
    Private Function _EsError(sMensaje As String) As Boolean
        If sMensaje = "T" Then
            Return False
        ElseIf sMensaje.StartsWith("WR") Then
            Return False 'Es un warning. Se devuelve un mensaje de advertencia
        End If

        Return True
    End Function

    ''' <summary>
    ''' Null, empty or non-convertible text gives 0 instead of throwing.
    ''' </summary>
    Private Function _CIntSeguro(s As String) As Integer
        If s Is Nothing OrElse s = "" Then Return 0
        Try
            Dim n As Integer = s
            Return n
        Catch ex As Exception
            Return 0
        End Try
    End Function

#End Region

#Region "Envio de comandos a la mic"

    'Codigos de comandos 

    '#Z#  ' Inicializa maquina
    '#B#  ' Reset. Reinicia el programa de control sin borrar contabilidad interna 
    '#C#  ' Cierra aplicacion 
    '#8#  ' Descarga stacker 
    '#A#0#  ' Descarga stacker mmostrando pantallas en segundo plano 
    '#5#1##0,01#1#0,02#1#0,05#1#0,1#1#0,2#1#0,5#1#1#1#2#1#5#1#10#0#20#0#50#0#100#0#200#0#500## DispensarPorDenominacion aun no funciona. No lo puedo probar
    '#4#1#<usuario># login <usuario> si lo hay
    '#3# Logout 
    '#M#1000#1# Dispensa
    '#P# Cancelar dispensacion 
    '#G# Pausar dispensacion 
    '#U## Contabilidad 
    '#H#1#1#1#1#1#1#1#1#1# Backoffice 
    '#D# Iniciar aceptador de billetes 
    '#E# Ver cuanto llevan insertado desde que se ha ejecutado el comando D 
    '#F# Acaba de aceptar billetes 
    'RR14 Cancela


    'Respuestas posibles:

    'ShowError                              Respuesta error                       #ERR:WrongParam#
    'TK_eBegin                              #T#                                   #E#
    'TK_eEnd                                #T#                                   #F#
    '*TK_eDisp                              #T#                                   #M#<Importe dispensado>#
    'TK_eDispPause                          #T#                                   #G#
    'TK_eDispAdd                            #WR14#                                #M#<Desbloqueo dispensador>##
    'TK_eDispCancel                         #T#                                   #P#
    'TK_eLogin                              #T#                                   #4#
    'TK_eLogout                             #T#                                   #3#
    'DeviceConfigure                        #T#                                   #Z##STATUS##LICENSEDATA#<Version BDP>#
    'DeviceInit                             #T#                                   #H#
    'TK_eGetCounts                          Respuesta ok                          #U#<sTBL>#
    'TK_eGetCounts                          Respuesta un CD                       #U#<sTBL>#<sTBL>#<sTBL>#<sTBL>#
    'TK_eGetCounts                          Respuesta dos CD                      #U#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#
    'TK_eGetCounts                          Respuesta tres CD                     #U#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#<sTBL>#
    'TK_eGetCounts_BILLReset                Respuesta ok                          #T#<sTBL>#
    'StatusCASSETE* (1 CD)                  Respuesta                             #T#<sTBL>#<sTBL>#<sTBL>#<sTBL>#
    'StatusCASSETE_BILLReset (1 CD)         Respuesta                             #T#<sTBL>#<sTBL>#<sTBL>#<sTBL>#
    'StatusDEVICE* (1 CD y 1 stacker)       Respuesta                             #T#<sTBL>#<sTBL>#
    'StatusDEVICE* (1 CD y 1 stacker)       Respuesta                             #T#<sTBL>#<sTBL>#
    'StatusSYSTEM (1 CD y 1 stacker)        Respuesta                             #T#<sTBL>#
    'StatusBILLRESET  (1 CD y 1 stacker)    Respuesta                             #T#<sTBL>#<sTBL>#<sTBL>#<sTBL>#
    'TK_eGetCounts_BILLReset (2 CDBilletes) Respuesta                             #U#<sTBL>#<sTBL>#<sTBL>##<sTBL>#<sTBL>#<sTBL>##ERR


    'Descripcion de los tokens

    'TK_eBegin                      'Token de inicio                               
    'TK_eEnd					    'Token de fin                                  
    'TK_eDisp					    'Token de inicio dispensacion                             OPERACION
    'TK_eDispResume				'Token de fin de inicio de dispensacion 
    'TK_eDispPay				    'Token de petición de continuación en una dispensación
    'TK_eDispFault					'Token able type
    'TK_eDispPause					'Token que indica que una dispensación entra en estado pausa
    'TK_eDispCancel					'Token que cancela una dispensación en curso
    'TK_eDispAdd					'Token que indica que se debe continuar con una dispensación   
    'TK_eLogin						'Token que indica que se está tratando el evento de login (identificación)
    'TK_eLogout						'Token que indica que se está tratando el evento de 
    'TK_eMeterage					'Token que indica que se está tratando el evento de cobro
    'TK_eMetrRevert					'Token que indica que se está tratando la devolución del dinero admitido
    'TK_eMetrAdd					'Token que indica que se está tratando el evento de admisión de dinero
    'TK_eBackOffice					'Token que indica que se está tratando el ejecutando el backoffice
    'TK_eSetDevices					'Devlover la configuarcion
    'TK_eGetDevices					'Obtenemos los dispositivos disponibles
    'TK_eGetCounts					'Contadores.Obtención de contadores de cashs
    'TK_eSetCounts					'Contadores.Configuración de contadores
    'TK_eSetSlotsDevice			'Configurar cassetes

    'ShowError               Token que indica que se muestra la ventana de error
    'HideError               Token que indica que se oculta la ventana de error
    'ShowInform              Token que indica que se muestra la ventana de información                       Añadido 17/08/2015
    'HideInform              Token que indica que se oculta la ventana de información                        Añadido 17/08/2015

    'TK_eHopperThresholds    token que actualiza los umbrales de los Hoppers.Comando eSTH       

    'ComboCash               Token que indica que una combinación de contadores se va a mostrar en pantalla
    'ComboHopper             Token que indica que una combinación de Hoppers se va a mostrar en pantalla

    'TK_eAcceptBegin         'Token que indica que se está tratando el evento de inicialización de la aceptación de efectivo
    'TK_eAcceptEnd           'Token que indica que se está tratando el evento de finalización de la aceptación de efectivo
    'TK_eAcceptStatus        'Token que indica que está tratando el evento de estado de la aceptación de efectivo AcceptStatus

    Const SEP As Byte = &H23         'Separador de parametros
    ''' <summary>
    ''' SEP (&amp;H23) and "#" are the same character: bytes are joined with one and replies are
    ''' split with the other.
    ''' </summary>
    Dim SepArrayPragma() As Char = {"#"c}

    ''' <summary>
    ''' Sending any command this way first stops the deposit polling thread. Only
    ''' _ComandoEnviarInterno, used by "Z", "U" and "E", leaves the thread running.
    ''' </summary>
    Private Function _ComandoEnviar(Comando As String, ParamArray Parametros() As String) As String()
        _EventosKill()
        Return _ComandoEnviarInterno(mInteraccionesTimeOut, Comando, Parametros)
    End Function

    ''' <summary>
    ''' Same as _ComandoEnviar, but waits for the reply without a limit. It is used for operations
    ''' that move money or run maintenance, which can take as long as the device needs.
    ''' </summary>
    Private Function _ComandoEnviarSinTimeout(Comando As String, ParamArray Parametros() As String) As String()
        _EventosKill()
        Return _ComandoEnviarInterno(Integer.MaxValue, Comando, Parametros)
    End Function

    ''' <summary>
    ''' Every command goes through here. The frame is "#" + command + "#" + each parameter + "#", so
    ''' "H" with nine "1" flags becomes "#H#1#1#1#1#1#1#1#1#1#". The whole exchange runs under the
    ''' lock, so the deposit polling thread and UI calls cannot interleave their requests and
    ''' replies. Any failure returns ErrorBdp, which _EsError treats as an error.
    ''' </summary>
    Private Function _ComandoEnviarInterno(InteraccionesTimeOut As Integer, Comando As String, ParamArray Parametros() As String) As String()
        Dim ReceiveBuffer(10000) As Byte
        Dim sRespuesta As String = Nothing

        SyncLock mObjetoBloqueoEnviarComando
            If mEsperandoRespuesta Then Return ErrorBdp
            _SendBufferInit()
            ' Leaving a SyncLock block with Return releases the lock.
            If Canal Is Nothing Then Return ErrorBdp

            _SendBufferAdd(SEP)
            _SendBufferAdd(Comando)
            If Parametros IsNot Nothing Then
                For Each sParam In Parametros
                    _SendBufferAdd(SEP)
                    ' A null or empty parameter still produces its separator, so it is sent as an
                    ' empty field "##".
                    If sParam IsNot Nothing AndAlso sParam <> "" Then _SendBufferAdd(sParam)
                Next
            End If
            _SendBufferAdd(SEP)

            'Descartamos lo que quede pendiente de leer
            Do While Canal.DataAvailable
                Canal.Read(ReceiveBuffer, 0, ReceiveBuffer.Length)
            Loop

            Try
                Canal.Write(SendBuffer, 0, SendLength)
                Canal.Flush()
            Catch ex As Exception
                Return ErrorBdp
            End Try

            Try
                Dim nInteraccion As Integer = 0
                ' Each iteration waits about 100 ms. With 500 that is about 50 s, with 1800 about
                ' 180 s, and with Integer.MaxValue the wait has no practical end. DoEvents keeps
                ' the window message loop running during the wait.
                mEsperandoRespuesta = True
                Try
                    Do While nInteraccion < InteraccionesTimeOut AndAlso Not Canal.DataAvailable
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(100)
                        nInteraccion += 1
                    Loop
                Finally
                    mEsperandoRespuesta = False
                End Try

                If Canal.DataAvailable Then
                    ' The reply is taken from a single Read of at most 10001 bytes. It must be at
                    ' least 3 bytes long and start with "#".
                    Dim nLeidos As Integer = Canal.Read(ReceiveBuffer, 0, ReceiveBuffer.Length)
                    If nLeidos < 3 Then Return ErrorBdp
                    sRespuesta = System.Text.Encoding.ASCII.GetString(ReceiveBuffer, 0, nLeidos)
                    If sRespuesta Is Nothing OrElse sRespuesta.Length < 3 OrElse sRespuesta(0) <> "#"c Then Return ErrorBdp
                Else
                    Return ErrorBdp
                End If
            Catch ex As Exception
                Return ErrorBdp
            End Try
        End SyncLock

        ' Empty fields are dropped, so "#T#1250#" gives {"T","1250"} and Params(0) is always the
        ' status. Because of this, an empty field in the reply does not keep its position.
        Return sRespuesta.Split(SepArrayPragma, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Sub _SendBufferInit()
        SendLength = 0
    End Sub

    Private Sub _SendBufferAdd(b As Byte)
        SendBuffer(SendLength) = b
        SendLength += 1
    End Sub

    Private Sub _SendBufferAdd(s As String)
        For Each b As Byte In System.Text.Encoding.ASCII.GetBytes(s)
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

#End Region

#Region "Formatos especiales de BDP"
    ''' <summary>
    ''' Returned by the send routine on every local failure so that callers can test Params(0) as
    ''' usual.
    ''' </summary>
    Dim ErrorBdp() As String = {"ERR:BDP"}

    ''' <summary>
    ''' Both "." and "," are mapped to the current culture's decimal separator before parsing. This
    ''' way "0,5" and "0.5" parse the same under any culture.
    ''' </summary>
    Private Function TryParseBdp(sNum As String, ByRef Result As Decimal) As Boolean
        If sNum IsNot Nothing AndAlso sNum <> "" Then
            Dim SeparadorDecimales As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            sNum = sNum.Replace(".", SeparadorDecimales)
            sNum = sNum.Replace(",", SeparadorDecimales)
        End If
        Return Decimal.TryParse(sNum, Result)
    End Function

    Private Function CDecBdp(sNum As String, Optional ValorSiError As Decimal = 0) As Decimal
        Dim r As Decimal
        If TryParseBdp(sNum, r) Then Return r
        Return ValorSiError
    End Function

    Private Function UdsPorDenominacionDecimal(CD As ClsConjuntoDinero, DenomDecimal As Decimal) As Integer
        Dim M As ClsDineroCajonAutomatico = CD.BuscarMonedaDecimal(DenomDecimal)
        If M Is Nothing Then Return 0
        Return M.TotalUds
    End Function

#End Region

#Region "Liberar recursos"

    ''' <summary>
    ''' "C" is sent before the stream is closed. If Canal is already Nothing, the send returns
    ''' ErrorBdp instead of throwing.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        _Kmd04_Finalizar()

        'Finaliza canal TCP  
        Try
            If Canal IsNot Nothing Then
                Canal.Close()
                Canal.Dispose()
                Canal = Nothing
            End If
        Catch ex As Exception
        End Try

        'Finalizamos el cliente TCP
        Try
            If ClienteTCP IsNot Nothing Then
                ClienteTCP.Close()
                ClienteTCP = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
