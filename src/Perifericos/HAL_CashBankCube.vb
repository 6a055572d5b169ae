' Drives an automatic cash drawer over a TCP text protocol. Every request goes through
' _ComandoEnviar, which frames it as STX, the command, semicolon-separated parameters and ETX, and
' splits the reply on semicolons so element 1 carries the result. The constructor connects, checks
' the DATABASENAME variable and the machine status, then reads the money, device and container
' lists to decide which denominations can be collected, paid or manually loaded. Collections,
' payments and direct dispenses start a background thread that polls a status command. Most other
' commands call _EventosKill first, so a running poller is stopped before the link is used for
' something else. Stock counts are read per container and summed into stacker or store units.
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms

Public Class HAL_CashBankCube
    Inherits HAL_CajonAutomatico


#Region "Comunicación"


    ''' <summary>
    ''' Read from the CashCubeIP and CashCubePort columns of the drawer row; the constructor falls
    ''' back to loopback and port 2233 when they are empty or zero.
    ''' </summary>
    Private Servidor As String
    Private Puerto As Integer

    ''' <summary>
    ''' One connection is opened in the constructor and kept for the life of the object;
    ''' LiberarRecursos closes it and sets it to Nothing.
    ''' </summary>
    Private ClienteTCP As TcpClient
    ''' <summary>
    ''' Stream over ClienteTCP shared by every command; when it is Nothing, _ComandoEnviar returns
    ''' Nothing and each command reports failure.
    ''' </summary>
    Private CRLink As NetworkStream
    ''' <summary>
    ''' Filled by _CmdContainerList and read by InicializarConjuntoMonedas, RellenaContabilidad and
    ''' VaciarStacker; each entry also caches its last stock reply.
    ''' </summary>
    Private ListaContenedores As New List(Of CR_Cointainer)

    ''' <summary>
    ''' STX and ETX are the ASCII start-of-text and end-of-text control bytes; _ComandoEnviar puts
    ''' one at each end of every frame and rejects replies that lack them.
    ''' </summary>
    Private Const STX As Byte = 2
    Private Const ETX As Byte = 3
    ''' <summary>
    ''' ASCII semicolon, written between the command and each parameter; replies are split on the
    ''' same character through SepArrayPtoComa.
    ''' </summary>
    Private Const SEP As Byte = 59
    Private Const NAK As String = "NAK"
    ''' <summary>
    ''' Indices 0 to 10000, so a request frame may hold up to 10001 bytes; _SendBufferAdd writes
    ''' here without a length check and SendLength marks the end of the current frame.
    ''' </summary>
    Private SendBuffer As Byte() = New Byte(10000) {}
    Private SendLength As Integer

    ''' <summary>
    ''' Guards the link so only one thread at a time writes a request and reads its reply.
    ''' </summary>
    Private mObjetoBloqueo As New Object
    ''' <summary>
    ''' Set only while _ComandoEnviar waits for a reply with Application.DoEvents; since SyncLock
    ''' lets the same thread in again, this flag is what turns away a second command started from a
    ''' UI event during that wait.
    ''' </summary>
    Private mEsperandoRespuesta As Boolean 'Un comando espera respuesta en este momento

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Each flag keeps its poller loop running; _EventosKill clears all three, and the dispense
    ''' poller also clears its own flag when it finishes.
    ''' </summary>
    Private mEventoDepositStatus As Boolean
    Private mHiloDepositStatus As Thread
    Private mEventoPayStatus As Boolean
    Private mHiloPayStatus As Thread
    Private mEventoDispenseStatus As Boolean
    Private mHiloDispenseStatus As Thread

#End Region

    Private mMaxValorEntrada As Decimal = 60000

#Region "Spliters"

    ''' <summary>
    ''' Separators for parsing replies: semicolons split the frame, commas split lists, colons split
    ''' fields and pipes split denomination lists.
    ''' </summary>
    Private SepArrayPtoComa As Char() = ";".ToCharArray
    Private SepArrayComas As Char() = ",".ToCharArray
    Private SepArrayDosPtos As Char() = ":".ToCharArray
    Private SepArrayPipe As Char() = "|".ToCharArray
#End Region


#Region "Clases"
    ''' <summary>
    ''' One container parsed from a CONTAINERLIST entry; CoinList and BillList keep the raw
    ''' pipe-separated text, ListaDenominaciones holds both lists as integers, and LecturaGetStock
    ''' holds the GETSTOCK reply from the last accounting pass.
    ''' </summary>
    Protected Class CR_Cointainer
        Public ID_Container As String
        Public ContainerName As String
        Public ID_Device As String
        Public DispenseType As CR_DispenseType
        Public DepositType As CR_DepositType
        Public CoinList As String
        Public BillList As String
        ''' <summary>
        ''' Starts empty for each new container and is filled once by _CmdContainerList.
        ''' </summary>
        Public ListaDenominaciones As New List(Of Integer)
        Public EsStacker As Boolean
        Public LecturaGetStock As String
    End Class
#End Region


#Region "Enumeraciones"
    ''' <summary>
    ''' Its values are cast straight to ClsDineroCajonAutomatico.EnumTipoDeposito in
    ''' InicializarConjuntoMonedas, so both enums must keep the same numbering.
    ''' </summary>
    Protected Enum CR_DepositType
        NiManualNiAutomatico = 0
        SoloManual = 1
        SoloAutomatico = 2
        Manual_y_Automatico = 3
    End Enum

    ''' <summary>
    ''' Cast from field 2 of each DEVICELIST entry; only Coin_Acceptor and Bill_Acceptor_Recycler
    ''' mark a denomination as collectable.
    ''' </summary>
    Protected Enum CR_DeviceType
        Monetic_Interface = 0
        Coin_Acceptor = 1 'One coin acceptor should be declared for each container accepting coins.
        Bill_Acceptor_Recycler = 2 '• Bill_Acceptor_Recycler One bill acceptor should be declared for each container accepting bills. Containers connected to the same recycler device could be used to recycle bills.
        Hopper = 3 '• Hopper The hoppers should be declared after the coin acceptor.
        Bill_Dispenser = 4 '• Bill_Dispenser The bill dispenser declaration is mandatory for using value-added bill dispenser boards on RS232 machines.
    End Enum

    ''' <summary>
    ''' Parsed from field 1 of the DISPENSESTATUS reply; values 4 and 5 make the dispense poller
    ''' stop.
    ''' </summary>
    Protected Enum CR_DispenseStatusType
        SinDatos = 0
        IniciandoDispensacion = 1
        DispensandoEfectivo = 2
        FinalizandoDispensacion = 3
        DispensacionFinalizadaBien = 4
        DispensacionFinalizadaMal = 5
    End Enum

    ''' <summary>
    ''' SoloManual marks a container as stacker, and SoloAutomatico or Manual_y_Automatico make its
    ''' denominations payable.
    ''' </summary>
    Protected Enum CR_DispenseType
        NiManualNiAutomatico = 0
        SoloManual = 1
        SoloAutomatico = 2
        Manual_y_Automatico = 3
    End Enum

    ''' <summary>
    ''' Sent to ENDPAY as its integer text through CStr, so EndBAD_DevuelveTodo goes out as "1".
    ''' </summary>
    Protected Enum CR_EndPayAction
        EndOK_DevuelveCambio = 0
        EndBAD_DevuelveTodo = 1
        EndOK_SinDevolucion = 2
        EndBAD_SinDevolucion = 3
    End Enum

    ''' <summary>
    ''' Parsed from MACHINESTATUS; DESCONOCIDO is returned locally for any unreadable reply, and the
    ''' wait loops keep polling only while a transitional value such as 0, 3, 4 or 5 is reported.
    ''' </summary>
    Protected Enum CR_MachineStatus
        DESCONOCIDO = -2
        MAQUINA_NO_INICIALIZADA = -1
        INICIALIZANDO_MAQUINA = 0
        TODO_OK_Y_LISTO_PARA_OPERAR = 1
        FUERA_DE_SERVICIO = 2
        PAGANDO = 3
        INGRESANDO_O_DEPOSITANDO = 4
        DISPENSANDO = 5
    End Enum
#End Region


    ''' <summary>
    ''' Any failure is recorded in ErrorCreacionDispositivo instead of being thrown; the device
    ''' becomes usable only when mActivo ends up True and the denomination set has been built.
    ''' </summary>
    Public Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas As DataRow())
        MyBase.New(nDecimales, drCajonAutomatico)
        mSaltoTiempoOptimizado = 0
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.EnviarAlStacker
        ' The wait form is shown for the whole connect and setup sequence and hidden at the end on
        ' every path.
        FormEspera.MostrarMensaje(String.Format(Traducs.Traduc(19487), "CASH BANK - CUBE"))
        Try
            ' A missing or DBNull column makes CStr or CInt throw, which the Catch below turns
            ' into a creation error.
            Servidor = CStr(drCajonAutomatico("CashCubeIP"))
            Puerto = CInt(drCajonAutomatico("CashCubePort"))
            If Servidor Is Nothing OrElse Servidor = "" Then
                'EN Windows CE no vale poner como servidor localhost o como DNS del servidor 127.0.0.1
                'hay que poner la IP real de la máquina que en este caso es la misma que el CashBank
                Servidor = "127.0.0.1"
            End If
            ' A port of 0, which is also what an unset integer column would hold, falls back to
            ' 2233.
            If Puerto = 0 Then
                Puerto = 2233
            End If
            ' Create a TcpClient.
            ' Note, for this client to work you need to have a TcpServer 
            ' connected to the same address as specified by the server, port
            ' combination.

            ClienteTCP = New TcpClient(Servidor, Puerto)
            ' Any exception from TcpClient or GetStream lands in the Catch, so a refused
            ' connection becomes a creation error rather than a crash.
            CRLink = ClienteTCP.GetStream
            If CRLink Is Nothing Then
                ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19488), "CASH BANK - CUBE: CRLink es null")
            End If
        Catch ex As Exception
            ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19489), "CASH BANK - CUBE:", ex.Message)
        End Try
        ' Device commands are sent only when the connection step left no error; otherwise the
        ' stream and client are released.
        If ErrorCreacionDispositivo = "" Then
            Try
                ' An empty DATABASENAME reply also covers a failed or timed-out GETVAR, and it
                ' stops setup with the "SIN DATABASE" error.
                If _CmdGerVar("DATABASENAME") <> "" Then
                    Dim CodEstado As CR_MachineStatus = _CmdMachineStatus()
                    ' Status 1 activates at once and status 2 is reported as out of service; any
                    ' other status goes through Habilitar(True), whose message becomes the
                    ' creation error, empty on success.
                    If CodEstado = CR_MachineStatus.TODO_OK_Y_LISTO_PARA_OPERAR Then
                        mActivo = True
                    ElseIf CodEstado = CR_MachineStatus.FUERA_DE_SERVICIO Then
                        ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19490), "CASH BANK - CUBE")
                        mActivo = False
                    Else
                        ErrorCreacionDispositivo = Habilitar(True)
                    End If
                    ' The denomination set and hardware rounding are configured only for an active
                    ' drawer, so an inactive drawer has an empty set.
                    If mActivo Then
                        InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                        ConfiguraConjuntoMonedasEnHardware()
                    End If
                Else
                    ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19488), "CASH BANK - CUBE: SIN DATABASE")
                End If
            Catch ex As Exception
                mActivo = False
                ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19491), "CASH BANK - CUBE", ex.Message)
            End Try
        Else
            ' Stops any pollers, then closes the stream and client, so later commands return
            ' Nothing instead of using a broken link.
            LiberarRecursos()
        End If
        FormEspera.Ocultar()
    End Sub

    Dim CadErrorEntradaDinero As String = ""
    ''' <summary>
    ''' Returns an empty string on success or a message on failure. Enabling runs INITIALIZE and
    ''' waits for status 1; disabling runs FINALIZE and waits, but its result is not checked before
    ''' the base class is disabled.
    ''' </summary>
    Public Overrides Function Habilitar(b As Boolean) As String
        Try

            ' Enabling clears CadErrorEntradaDinero, which DameErrorCobro returns, so a failed
            ' earlier collection no longer blocks EntradaDineroIniciar.
            If b = True Then
                CadErrorEntradaDinero = "" 'Limpiamos error de entrada de dinero pq vamos a inicializar los deposit
                Contabilidad_DebeActualizarse = True
                Dim Hecho As Boolean = _CmdInializeConEspera()
                If Not Hecho Then
                    Return String.Format(Traducs.Traduc(19453), "CASH BANK - CUBE")
                End If

                ' Reached only when Hecho is True, so the base class is always enabled with True
                ' here.
                MyBase.Habilitar(Hecho)
            Else
                ' The wait result is discarded, so disabling goes ahead even when the machine
                ' never reaches status -1.
                _CmdFinalizeConEspera()
                MyBase.Habilitar(False)
            End If
        Catch ex As Exception
            'Si ha habido algún error reinicializando lanzamos el evento para que el usuario se entere
            MyBase.Habilitar(False)
            Return ex.Message
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' The order matters: MONEYLIST creates the denominations, DEVICELIST marks them collectable,
    ''' CONTAINERLIST loads containers, and the loop then derives deposit type, payability and
    ''' container IDs before the base class fills its generic fields.
    ''' </summary>
    Public Overrides Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas As DataRow())
        Dim Hecho As Boolean
        Dim Valor As Integer

        Dim CurrencyName As String = Nothing
        Dim CurrencyDecimals As Integer
        Dim CoinList As New List(Of Integer)
        Dim BillList As New List(Of Integer)

        Dim CD As ClsDineroCajonAutomatico

        ' If MONEYLIST fails nothing is added and the base initialisation is skipped too, leaving
        ' ConjuntoDinero empty.
        Hecho = _CmdMoneyList(CurrencyName, CurrencyDecimals, CoinList, BillList)
        If Hecho Then
            ' Every denomination starts as neither payable nor collectable; only the device and
            ' container lists below can turn those flags on.
            For Each Valor In CoinList
                CD = Me.ConjuntoDinero.AddInteger(Valor)
                CD.EsMoneda = True
                CD.Pagable = False
                CD.Cobrable = False
            Next
            For Each Valor In BillList
                CD = Me.ConjuntoDinero.AddInteger(Valor)
                CD.EsBillete = True
                CD.Pagable = False
                CD.Cobrable = False
            Next

            ' Needs the denominations added above, since it only flags entries that already exist
            ' in ConjuntoDinero.
            _CmdDeviceList(Me.ConjuntoDinero)
            _CmdContainerList(Me.ListaContenedores)
            'Rellenamos los contenedores aceptadores y dispensadores para cada denominación
            For Each CD In Me.ConjuntoDinero.ListaDinero
                ' Reset before scanning so the result depends only on the current container list.
                CD.TipoDeposito = ClsDineroCajonAutomatico.EnumTipoDeposito.NiManualNiAutomatico
                ' Every container holding the denomination is visited without stopping. For
                ' example, 200 held first by a container with deposit type 3 and then by one with
                ' type 1 stays 3, while types 2 then 1 end as 1.
                For Each Cointainer In ListaContenedores
                    For Each Denom In Cointainer.ListaDenominaciones
                        If Denom = CD.ValorInteger Then
                            ' An overflow container with deposit type 0 that matches first leaves
                            ' the value at 0, so the next matching container is still treated as
                            ' the first.
                            If CD.TipoDeposito = ClsDineroCajonAutomatico.EnumTipoDeposito.NiManualNiAutomatico Then
                                CD.TipoDeposito = CType(Cointainer.DepositType, ClsDineroCajonAutomatico.EnumTipoDeposito)
                            Else
                                If Cointainer.DepositType = CR_DepositType.NiManualNiAutomatico Then
                                Else
                                    'Si tiene tipo deposito = 0 es que es el container de sobrante
                                    'En el caso del sobrante, DepositType = 0 lo que implica que no se esta sobrando en ningun contenedor
                                    '(el sobrante no es algo fisico como el almacen)
                                    If CD.TipoDeposito <> ClsDineroCajonAutomatico.EnumTipoDeposito.Manual_y_Automatico Then
                                        CD.TipoDeposito = CType(Cointainer.DepositType, ClsDineroCajonAutomatico.EnumTipoDeposito)
                                    End If
                                End If

                            End If
                            ' One automatically dispensing container is enough to make the
                            ' denomination payable; later containers never clear the flag.
                            If Cointainer.DispenseType = CR_DispenseType.SoloAutomatico OrElse Cointainer.DispenseType = CR_DispenseType.Manual_y_Automatico Then
                                CD.Pagable = True
                            End If
                            ' Checks the deposit type accumulated so far, and once the flag is set
                            ' nothing in this class resets it, so a single manually loadable
                            ' denomination enables internal recharge.
                            If CD.TipoDeposito = ClsDineroCajonAutomatico.EnumTipoDeposito.SoloManual OrElse CD.TipoDeposito = ClsDineroCajonAutomatico.EnumTipoDeposito.Manual_y_Automatico Then
                                mExisteRecargaInterna = True
                            End If
                            ' With several matching containers the last overflow ID and the last
                            ' store ID win; RecargaInterna and EnviarAlStackerTodo use the store
                            ' ID.
                            If Cointainer.DepositType = CR_DepositType.NiManualNiAutomatico Then
                                CD.ID_ContainerSobrante = Cointainer.ID_Container
                            Else
                                CD.ID_ContainerAlmacen = Cointainer.ID_Container
                            End If
                            'Sin Exit For: en las máquinas con las monedas repartidas en diferentes contenedores se asignan todos los contenedores a la denominación
                        End If
                    Next
                Next
            Next

            'Ahora llamamos a la funcion de hw_base que rellena campos de clsDinero que son genéricos
            MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)

        End If
    End Sub

    ''' <summary>
    ''' Rounding is derived from the smallest payable value. Payable 5, 10 and 20 send type "1" with
    ''' value "5"; a payable 1 sends type "0" with value "1". With nothing payable the minimum stays
    ''' Integer.MaxValue and that value is sent.
    ''' </summary>
    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()
        Dim MonedaBilleteMasPequeña As Integer = Integer.MaxValue
        For Each clsDinero In Me.ConjuntoDinero.ListaDinero
            If clsDinero.Pagable Then
                If clsDinero.ValorInteger < MonedaBilleteMasPequeña Then
                    MonedaBilleteMasPequeña = clsDinero.ValorInteger
                End If
            End If
        Next

        ' SETVAR results are not checked, so the base configuration runs even if the machine
        ' refuses the variables.
        If MonedaBilleteMasPequeña > 1 Then
            'Sólo activaremos redondeos en pagos si el más pequeño es mayor que 1
            _CmdSetVar("ENDPAY_ROUND_TYPE", "1")
            _CmdSetVar("ENDPAY_ROUND_MONEYVALUE", MonedaBilleteMasPequeña.ToString)
        Else
            _CmdSetVar("ENDPAY_ROUND_TYPE", "0")
            _CmdSetVar("ENDPAY_ROUND_MONEYVALUE", "1")
        End If

        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub

    ''' <summary>
    ''' Returns an empty string when the collection started, otherwise a message; on success a
    ''' poller thread keeps reporting the money entered until the collection is finished or another
    ''' command stops it.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional ByVal Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional ByVal Operador As String = "", Optional ByVal Terminal As Decimal = 0) As String

        ' Message 4010 is returned whenever the drawer is inactive, before any state is touched.
        If Not mActivo Then
            Return Traducs.Traduc(4010)
        End If

        ' Reset so the change from the previous payment is not reported for this one;
        ' _CmdEndPayConEspera sets it again.
        mEventoTotalCambioAutomatico = 0
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        ' DameErrorCobro returns CadErrorEntradaDinero, so an error left by an earlier failed
        ' start blocks new collections until Habilitar(True) or EntradaDineroFinalizar clears it.
        CadErrorEntradaDinero = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If CadErrorEntradaDinero <> "" Then
            Return CadErrorEntradaDinero
        End If

        Try
            ' Automatic mode with a positive target uses BEGINPAYEX and the pay poller; every
            ' other case, including a zero target, uses BEGINDEPOSIT and the deposit poller.
            If mModoCobro = TipoModoCobro.AceptaAutomatico And TotalDeseado > 0 Then

                If _CmdBeginPayEx(TotalDeseado) Then
                    _EventosArrancarPayStatus()
                    Return ""
                Else
                    CadErrorEntradaDinero = "ERROR BEGIN DEPOSIT"
                    Return CadErrorEntradaDinero
                End If
            Else
                If _CmdBeginDeposit() Then
                    _EventosArrancarDepositStatus()
                    Return "" 'No hay error
                Else
                    CadErrorEntradaDinero = "ERROR BEGIN DEPOSIT"
                    Return CadErrorEntradaDinero
                End If
            End If
        Catch ex As Exception
            CadErrorEntradaDinero = Traducs.Traduc(4094)
            Return CadErrorEntradaDinero
        End Try

    End Function

    ''' <summary>
    ''' Clears the entry error and flags accounting even when the drawer is inactive. Automatic mode
    ''' ends with ENDPAY; otherwise ENDDEPOSIT runs with its wait, and its result is not checked.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String

        ' Clearing here makes the DameErrorCobro call below return an empty string unless
        ' something sets the error again in between.
        CadErrorEntradaDinero = "" 'Limpiamos error de entrada de dinero pq la entrada ha finalizado
        Contabilidad_DebeActualizarse = True

        If Not mActivo Then
            Return Traducs.Traduc(4010)
        End If

        Try
            ' Uses the target kept by the base class when the collection started, so it takes the
            ' same branch that EntradaDineroIniciar took.
            If mModoCobro = TipoModoCobro.AceptaAutomatico And mEventoTotalDeseado > 0 Then
                If HeCancelado Then
                    _CmdEndPayConEspera(CR_EndPayAction.EndBAD_DevuelveTodo)
                Else
                    _CmdEndPayConEspera(CR_EndPayAction.EndOK_DevuelveCambio)
                End If

                Return DameErrorCobro(EstadoProcesoCobro.ProcesoFinalizado)
            Else
                ' The ENDDEPOSIT call stops the deposit poller through _EventosKill before it
                ' waits for the machine to leave status 4.
                _CmdEndDepositConEspera()
            End If
        Catch ex As Exception
            Return Traducs.Traduc(4094)
        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Runs only when the drawer is active and accounting was flagged stale. All containers are
    ''' read first; totals are zeroed and rebuilt only if at least one read succeeded, so a full
    ''' outage keeps the previous figures.
    ''' </summary>
    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)

        If Not mActivo Then
            Exit Sub
        End If

        If Not Contabilidad_DebeActualizarse Then
            Exit Sub
        End If

        Dim CD As ClsDineroCajonAutomatico
        Dim cstring As String
        Dim c As String()
        Dim Cadpar As String()
        Dim IDDeno As Integer
        Dim iuds As Integer
        Dim CantidadDeContenedoresLeidosBien As Integer
        ' Each reply is cached on its container so the totals can be rebuilt after the success
        ' count is known.
        For Each Cointainer In Me.ListaContenedores
            Cointainer.LecturaGetStock = _CmdGetStock(Cointainer.ID_Container)
            If Cointainer.LecturaGetStock IsNot Nothing AndAlso Cointainer.LecturaGetStock <> "" Then
                CantidadDeContenedoresLeidosBien = CantidadDeContenedoresLeidosBien + 1
            End If

        Next
        If CantidadDeContenedoresLeidosBien = 0 Then
            Exit Sub
        End If
        ' Zeroing happens after the reads, so a container whose read failed simply contributes
        ' nothing while the others are still counted.
        For Each CD In Me.ConjuntoDinero.ListaDinero
            CD.TotalAlmacenUds = 0
            CD.TotalStackerUds = 0
            CD.TotalUds = 0
        Next

        For Each Cointainer In Me.ListaContenedores

            cstring = Cointainer.LecturaGetStock
            If cstring IsNot Nothing AndAlso cstring <> "" Then


                ' The stock text is "denomination:units" pairs separated by commas. For
                ' "200:5,100:3" on a non-stacker container, 200 gains 5 store units and 100 gains
                ' 3, and both also add to TotalUds.
                c = cstring.Split(SepArrayComas, StringSplitOptions.RemoveEmptyEntries)
                For i = 0 To c.Length - 1
                    Cadpar = c(i).Split(SepArrayDosPtos, StringSplitOptions.RemoveEmptyEntries)
                    IDDeno = _CIntSeguro(Cadpar(0))
                    iuds = _CIntSeguro(Cadpar(1))
                    For Each CD In Me.ConjuntoDinero.ListaDinero
                        If CD.ValorInteger = IDDeno Then
                            ' Stacker containers add to stacker units and all others to store
                            ' units, while TotalUds sums both.
                            If Cointainer.EsStacker Then
                                'Is Stacker - yo no depositaré nunca billetes en el cajon por manual
                                CD.TotalStackerUds += iuds
                            Else
                                'Not Is Stacker - yo sólo depositaré billetes por manual aquí
                                CD.TotalAlmacenUds += iuds
                            End If
                            CD.TotalUds += iuds
                        End If
                    Next

                Next
            End If
        Next
        ' Marks the totals as current, which lets later calls return early until another operation
        ' flags accounting again.
        Contabilidad_RealizadaOK()

    End Sub

    ''' <summary>
    ''' Converts the amount with DecimalToInteger and sends DISPENSEAMOUNT, which itself waits while
    ''' the machine reports status 5. The dispense poller is then started and the UI thread pumps
    ''' events until the poller clears its flag. CambiosAnyadidos is set to 0 on every path.
    ''' </summary>
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String

        'Inicializamos el valor del cambio
        CambiosAnyadidos = 0

        Try
            Dim MontoEntero As Integer = Me.ConjuntoDinero.DecimalToInteger(Cantidad)
            mCantidadPagada = 0
            mCantidadPorPagar = MontoEntero
            ' A refused dispense skips the wait loop, and the method still returns an empty
            ' string; only exceptions produce a message.
            If _CmdDispenseAmount(MontoEntero) Then
                _EventosArrancarDispenseStatus()
                'Metemos esta espera porque si no los clientes peta en pago directo de infotainment
                While mEventoDispenseStatus = True
                    Threading.Thread.Sleep(100)
                    Application.DoEvents()
                End While
            End If
        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True
        Return ""
    End Function

    ''' <summary>
    ''' One DISPENSE is sent per entry using its TotalUds as the quantity; each command waits while
    ''' the machine is dispensing, and refused commands are not reported.
    ''' </summary>
    Public Overrides Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion) As String
        Try
            For Each M In Mx

                _CmdDispenseDenominacion(M)

            Next
        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True
        Return ""
    End Function

    'Trae los contadores a 0
    Public Overrides Function Contadores_a_cero() As String

        ' Accounting is flagged before INITDB, so totals are re-read on the next
        ' RellenaContabilidad whether or not the reset succeeds.
        Contabilidad_DebeActualizarse = True

        If _CmdInitDB() Then
            Return ""
        Else
            'Hay error
            Return "ERROR INITDB"
        End If

    End Function

    ''' <summary>
    ''' Set in InicializarConjuntoMonedas when any denomination accepts manual deposit.
    ''' </summary>
    Dim mExisteRecargaInterna As Boolean
    Public Overrides Function ExisteRecargaInterna() As Boolean
        Return mExisteRecargaInterna
    End Function
    Public Overrides Function ExisteCobroVirtualCentimos() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds the denomination and sends MANUALDEPOSIT into its store container. For a 500 bill and
    ''' 4 units the parameters are the container ID, an empty coin list and "500:4". An unknown
    ''' denomination sends nothing and returns an empty string.
    ''' </summary>
    Public Overrides Function RecargaInterna(iDenominacion As Integer, iUds As Integer) As String
        Contabilidad_DebeActualizarse = True

        For Each CD As ClsDineroCajonAutomatico In Me.ConjuntoDinero.ListaDinero
            If CD.ValorInteger = iDenominacion Then
                ' Uses ID_ContainerAlmacen from InicializarConjuntoMonedas; the EsBillete flag
                ' decides whether the pair goes in the coin or the bill slot.
                If _CmdManualDeposit(CD.ID_ContainerAlmacen, iDenominacion, iUds, CD.EsBillete) = False Then
                    Return "ERROR: MANUAL DEPOSIT: " & iDenominacion
                End If
                Exit For
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Warns for each denomination chosen by the base class in ListaDineroToStack, then dispenses
    ''' its TotalUds units. Command results are ignored; only an exception produces message 4136
    ''' with its text.
    ''' </summary>
    Public Overrides Function EnviarAlStacker() As String

        Dim MError As String = ""

        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traduc(3343))


        Try
            Dim lista As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroToStack

            For Each CD As ClsDineroCajonAutomatico In lista
                zLanzarAvisoCajon(String.Format(Traducs.Traduc(4134), CD.TotalUds, CD.Descriptor))
                ' Each DISPENSE sends "0" in its last slot and waits while the machine reports
                ' status 5 before the next denomination.
                _CmdDispenseDenominacion(CD)
            Next
        Catch ex As Exception
            MError = Traducs.Traduc(4136) & ex.Message
        End Try

        FormEspera.Ocultar()
        Return MError
    End Function

    ''' <summary>
    ''' Like EnviarAlStacker, but each denomination goes through an EMPTY command on its store
    ''' container instead of a counted DISPENSE.
    ''' </summary>
    Protected Overrides Function EnviarAlStackerTodo() As String

        Dim MError As String = ""

        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traduc(3343))


        Try
            Dim lista As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroToStack
            For Each CD As ClsDineroCajonAutomatico In lista
                zLanzarAvisoCajon(String.Format(Traducs.Traduc(4134), CD.TotalUds, CD.Descriptor))
                _CmdEmptyConControlStatus(CD)
            Next
        Catch ex As Exception
            MError = Traducs.Traduc(4136) & ex.Message
        End Try

        FormEspera.Ocultar()
        Return MError
    End Function

    ''' <summary>
    ''' Empties every container flagged as stacker by sending its own coin and bill lists from
    ''' CONTAINERLIST; non-stacker containers are not touched.
    ''' </summary>
    Public Overrides Function VaciarStacker() As String
        Dim MError As String = ""

        Contabilidad_DebeActualizarse = True
        zLanzarAvisoCajon(Traducs.Traduc(13262))
        FormEspera.MostrarMensaje(Traducs.Traduc(3343))

        Try
            For Each Container As CR_Cointainer In Me.ListaContenedores
                If Container.EsStacker Then
                    _CmdEmptyManualConControlStatus(Container.ID_Container, Container.CoinList, Container.BillList)
                End If
            Next
        Catch ex As Exception
            ' The exception text is dropped here; only message 13263 is returned.
            MError = Traducs.Traduc(13263)
        End Try

        FormEspera.Ocultar()
        Return MError
    End Function


    ''' <summary>
    ''' The process stage is ignored; the current entry error is returned for every stage.
    ''' </summary>
    Public Overrides Function DameErrorCobro(tipo As EstadoProcesoCobro) As String
        Return CadErrorEntradaDinero
    End Function

    Public Overrides Function DameErrorPago() As String
        Return ""
    End Function


#Region "Comandos de nivel superior"


    ''' <summary>
    ''' Returns element 1 of the GETVAR reply, or an empty string when there is no reply, the reply
    ''' is too short or the value is empty. Element 0 of the reply is never inspected.
    ''' </summary>
    Private Function _CmdGerVar(ByVal sNombreVariable As String) As String

        _EventosKill()

        Dim c As String() = _ComandoEnviar("GETVAR", sNombreVariable)
        If c Is Nothing Then
            Return ""
        End If
        If c.GetUpperBound(0) < 1 Then
            Return ""
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return ""
        End If
        Return c(1)
    End Function


    ''' <summary>
    ''' Returns True only when the reply's element 1 is exactly "1"; a missing, short or different
    ''' reply gives False.
    ''' </summary>
    Private Function _CmdSetVar(ByVal sNombreVariable As String, sValor As String) As Boolean

        _EventosKill()

        Dim c As String() = _ComandoEnviar("SETVAR", sNombreVariable, sValor)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Any missing, short, empty or non-numeric reply gives DESCONOCIDO (-2). None of the wait
    ''' loops poll on that value, so a lost link ends each wait.
    ''' </summary>
    Private Function _CmdMachineStatus() As CR_MachineStatus

        _EventosKill()

        Dim c As String() = _ComandoEnviar("MACHINESTATUS")
        If c Is Nothing Then
            Return CR_MachineStatus.DESCONOCIDO
        End If
        If c.GetUpperBound(0) < 1 Then
            Return CR_MachineStatus.DESCONOCIDO
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return CR_MachineStatus.DESCONOCIDO
        End If
        ' A numeric value outside the enum is still cast and returned; it fails every comparison
        ' the callers make.
        Try
            Return CType(CInt(c(1)), CR_MachineStatus)

        Catch ex As Exception
            Return CR_MachineStatus.DESCONOCIDO
        End Try
    End Function

    Private Function _CmdInialize() As Boolean

        _EventosKill()

        Dim c As String() = _ComandoEnviar("INITIALIZE")
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Sends INITIALIZE, then polls MACHINESTATUS every 100 ms for as long as the machine reports
    ''' 0. Only a final status of 1 counts as success, so 2 (out of service) or a lost link returns
    ''' False.
    ''' </summary>
    Private Function _CmdInializeConEspera() As Boolean
        _EventosKill()
        If _CmdInialize() = False Then
            Return False
        End If
        Dim ms As CR_MachineStatus = _CmdMachineStatus()
        Dim i As Integer = 0
        'Esto nunca debería entrar, pero por si acaso yo lo pongo para que ceda el control a Windows
        '0 INICIALIZANDO_MAQUINA
        Do While ms = CR_MachineStatus.INICIALIZANDO_MAQUINA
            Application.DoEvents()
            Thread.Sleep(100)
            i = i + 1
            ms = _CmdMachineStatus()
        Loop

        'Cuando finaliza el proceso, si el estado es 1 estará ok, si hubiese fallo eléctrico, obstrucción o lo que fuese el estado sería 2 FUERA_DE_SERVICIO
        '-1   MAQUINA_NO_INICIALIZADA 
        '1 TODO_OK_Y_LISTO_PARA_OPERAR 
        If ms = CR_MachineStatus.TODO_OK_Y_LISTO_PARA_OPERAR Then
            Return True
        Else
            Return False
        End If
    End Function

    'Finaliza las actividades del cajón
    Private Function _CmdFinalize() As Boolean
        _EventosKill()
        Dim c As String() = _ComandoEnviar("FINALIZE")
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Sends FINALIZE, then polls every 100 ms while the machine still reports 1. Success requires
    ''' the final status -1; any other value, including DESCONOCIDO after a lost link, returns
    ''' False.
    ''' </summary>
    Private Function _CmdFinalizeConEspera() As Boolean

        _EventosKill()

        If _CmdFinalize() = False Then
            Return False
        End If
        Dim ms As CR_MachineStatus = _CmdMachineStatus()
        Dim i As Integer = 0
        'Esperamos mientras siga en estado 1 TODO_OK_Y_LISTO_PARA_OPERAR
        Do While ms = CR_MachineStatus.TODO_OK_Y_LISTO_PARA_OPERAR
            Application.DoEvents()
            Thread.Sleep(100)
            i = i + 1
            ms = _CmdMachineStatus()
        Loop

        '-1   MAQUINA_NO_INICIALIZADA 
        If ms = CR_MachineStatus.MAQUINA_NO_INICIALIZADA Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Expects at least five reply elements: currency name, decimal count, comma-separated coin
    ''' values and bill values. An empty coin or bill list fails the whole call. Values are added in
    ''' reply order, so "5,10,20" appends 5, 10 and 20 to CoinList.
    ''' </summary>
    Private Function _CmdMoneyList(ByRef CurrencyName As String, ByRef CurrencyDecimals As Integer, ByVal CoinList As List(Of Integer), ByVal BillList As List(Of Integer)) As Boolean

        _EventosKill()

        Dim c As String() = _ComandoEnviar("MONEYLIST")
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 4 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(2)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(3)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(4)) Then
            Return False
        End If
        ' CurrencyName and CurrencyDecimals are passed back through ByRef, and a non-numeric
        ' decimal count becomes 0.
        CurrencyName = c(1)
        CurrencyDecimals = _CIntSeguro(c(2))
        'Monedas
        Dim val As Integer
        Dim cadenaLcda As String
        Dim cadenalc As String() = c(3).Split(SepArrayComas, StringSplitOptions.RemoveEmptyEntries)
        For Each cadenaLcda In cadenalc
            ' An unreadable value becomes denomination 0 through _CIntSeguro rather than being
            ' skipped.
            val = _CIntSeguro(cadenaLcda)
            CoinList.Add(val)
        Next
        'Billetes
        Dim cadenaLba As String
        Dim cadenalb As String() = c(4).Split(SepArrayComas, StringSplitOptions.RemoveEmptyEntries)
        For Each cadenaLba In cadenalb
            val = _CIntSeguro(cadenaLba)
            BillList.Add(val)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Only flags entries in Me.ConjuntoDinero as collectable; the parameter is not read. Devices
    ''' are separated by commas and their fields by colons, and entries with fewer than five fields
    ''' are skipped.
    ''' </summary>
    Private Function _CmdDeviceList(ByVal CD As ClsConjuntoDinero) As Boolean

        _EventosKill()
        'EX: DEVICELIST:COINACCEPTOR:2|10|20|50|100|200;BILLCHANGER:1|10|20|50|100|200;BILLCHANGER:5|10|20|50|100|200
        Dim c As String() = _ComandoEnviar("DEVICELIST")
        If c Is Nothing Then
            Return False
        End If

        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If

        Dim cM As String() = c(1).Split(SepArrayComas, StringSplitOptions.RemoveEmptyEntries)
        For Each cadena As String In cM
            ' StringSplitOptions.None keeps empty fields, so field positions stay fixed even when
            ' a field is blank.
            Dim a2 As String() = cadena.Split(SepArrayDosPtos, StringSplitOptions.None)
            If a2.GetUpperBound(0) >= 4 Then
                'Primero le pasamos un listado con los dispositivos y su tipo las monedas y billetes que contienen
                Dim Tipo As CR_DeviceType = CType(_CIntSeguro(a2(2)), CR_DeviceType)
                ' Fields 3 onward are joined again because denomination lists may contain colons.
                ' For "7:CoinAcc:1::10|20|50" this gives ":10|20|50", which the next step trims to
                ' "10|20|50", and type 1 marks 10, 20 and 50 as collectable.
                Dim cad3 As String = String.Join(":", a2, 3, a2.GetUpperBound(0) - 2)
                If cad3.StartsWith(":") Then
                    cad3 = cad3.Substring(1)
                End If
                'lo tratamos para obtener las monedas que hay en ese dispositivo
                Dim a3 As String() = cad3.Split(SepArrayPipe, StringSplitOptions.RemoveEmptyEntries)
                ' A token written as "denomination:quantity" contributes only its denomination;
                ' anything that fails to parse becomes 0 and matches only a denomination of value
                ' 0.
                For Each cadena3 As String In a3
                    Dim NumDenom As Integer
                    If cadena3.Contains(":") Then
                        NumDenom = _CIntSeguro(cadena3.Split(SepArrayDosPtos, StringSplitOptions.None)(0))
                    Else
                        NumDenom = _CIntSeguro(cadena3)
                    End If
                    For Each Dinero In Me.ConjuntoDinero.ListaDinero
                        'Buscamos el dinero que tiene esa denominación
                        If NumDenom = Dinero.ValorInteger Then
                            ' Only acceptor devices set Cobrable; hoppers, dispensers and the
                            ' monetic interface leave the flags unchanged.
                            Select Case Tipo
                                Case CR_DeviceType.Monetic_Interface
                                    'Para el Monetic Interface no tenemos que hacer nada
                                Case CR_DeviceType.Coin_Acceptor
                                    Dinero.Cobrable = True
                                Case CR_DeviceType.Bill_Acceptor_Recycler
                                    'Al reciclador le ponemos que acepte billetes
                                    Dinero.Cobrable = True
                                Case Else
                            End Select
                        End If
                    Next
                Next
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Replaces the whole list. Each entry needs at least six colon fields: ID, name, device,
    ''' dispense type, deposit type and coin list, with the bill list as an optional seventh field.
    ''' Shorter entries are dropped.
    ''' </summary>
    Private Function _CmdContainerList(ByVal ListaCont As List(Of CR_Cointainer)) As Boolean

        _EventosKill()
        'EX: Container List: 11:PayModuleMegaHopper:1:3:0:1|2|5|10|20|50;12:MegaHopper2:2:3:0:1|2|5|10|20|50;13:MegaHopper3:3:3:0:1|2|5|10|20|50;14:Recycler0:4:3:1::10000|200
        Dim c As String() = _ComandoEnviar("CONTAINERLIST")
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If

        Dim cM As String() = c(1).Split(SepArrayComas, StringSplitOptions.RemoveEmptyEntries)
        ' Cleared first, so calling it again rebuilds the list instead of appending duplicates.
        ListaCont.Clear()
        For Each cadena As String In cM
            Dim c1 As String() = cadena.Split(SepArrayDosPtos, StringSplitOptions.None)
            'El 0 es id del contenedor, 1 el nombre, 2 id del dispositivo, 3 Dispensing type, 4 deposit type, 5 y 6 las listas de monedas y billetes respectivamente
            If c1.GetUpperBound(0) >= 5 Then
                ' For "14:Recycler0:4:3:1::10000|200" this gives ID 14, dispense type 3, deposit
                ' type 1, an empty coin list and bill list "10000|200", so the container is not a
                ' stacker.
                Dim C2 As New CR_Cointainer
                C2.ID_Container = c1(0)
                C2.ContainerName = c1(1)
                C2.ID_Device = c1(2)
                C2.DispenseType = CType(_CIntSeguro(c1(3)), CR_DispenseType)
                C2.DepositType = CType(_CIntSeguro(c1(4)), CR_DepositType)
                C2.CoinList = c1(5)
                C2.BillList = If(c1.GetUpperBound(0) >= 6, c1(6), "")
                'Anyadimos las denominaciones de las monedas y billetes a una lista de denominaciones del contenedor
                If C2.DispenseType = CR_DispenseType.SoloManual Then
                    'Si el dispensetype es sólo manual, estamos hablando del stacker, que no dispensa hacia el cajón
                    C2.EsStacker = True
                Else
                    'Los contenedores de monedas sólo tienen tipo Almacen/Sobrante
                    C2.EsStacker = False
                End If

                ' Joining both lists with a pipe and dropping empty parts handles a missing coin
                ' or bill list; the example above yields the denominations 10000 and 200.
                Dim cF5 As String() = (C2.CoinList & "|" & C2.BillList).Split(SepArrayPipe, StringSplitOptions.RemoveEmptyEntries)
                For Each cadena5 As String In cF5
                    'En la variable de clase lista de denominaciones metemos todas las denominaciones recibidas del contenedor
                    C2.ListaDenominaciones.Add(_CIntSeguro(cadena5))
                Next
                'Guardamos el contenedor en la lista de contenedores
                ListaCont.Add(C2)
            End If
        Next

        Return True
    End Function




#Region "Depósito"

    ''' <summary>
    ''' Sends the enabled coins and bills as comma-separated lists; an empty list goes out as an
    ''' empty parameter slot. Returns True only for a reply of "1".
    ''' </summary>
    Private Function _CmdBeginDeposit() As Boolean

        _EventosKill()

        ' Denominations marked Deshabilitar are left out, so the machine is not asked to accept
        ' them.
        Dim LM As String = _ListaModedasAceptadas()
        Dim LB As String = _ListaBilletesAceptados()
        Dim c As String() = _ComandoEnviar("BEGINDEPOSIT", LM, LB)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function _CmdEndDeposit() As Boolean

        _EventosKill()

        Dim c As String() = _ComandoEnviar("ENDDEPOSIT")
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Sends ENDDEPOSIT, then polls every 100 ms while the machine reports 4; success needs a final
    ''' status of 1.
    ''' </summary>
    Private Function _CmdEndDepositConEspera() As Boolean
        _EventosKill()
        If _CmdEndDeposit() = False Then
            Return False
        End If
        ' MACHINESTATUS also calls _EventosKill, which has nothing left to stop because
        ' _CmdEndDeposit already stopped the deposit poller.
        Dim ms As CR_MachineStatus = _CmdMachineStatus()
        Dim i As Integer = 0
        'Esperamos mientras siga en estado 4 INGRESANDO_O_DEPOSITANDO
        Do While ms = CR_MachineStatus.INGRESANDO_O_DEPOSITANDO
            Application.DoEvents()
            Thread.Sleep(100)
            i = i + 1
            ms = _CmdMachineStatus()
        Loop

        'Cuando finaliza el proceso, si el estado es 1 estará ok, si hubiese fallo eléctrico, obstrucción o lo que fuese el estado sería 2 FUERA_DE_SERVICIO
        '-1   MAQUINA_NO_INICIALIZADA 
        '1 TODO_OK_Y_LISTO_PARA_OPERAR 
        If ms = CR_MachineStatus.TODO_OK_Y_LISTO_PARA_OPERAR Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function _CmdDepositStatus(ByRef Status As Integer, ByRef TotalEntrado As Decimal, ByRef TotalParcial As Decimal) As Boolean

        'The status returns are the next:
        '			0:	IDLE
        '			1: BEGINING THE DEPOSIT PROCESS
        '			2: 
        '			3: ENDING THE DEPOSIT PROCESS
        '			4: DEPOSIT PROCESS FINISHED SUCESFULLY
        '			5: DEPOSIT PROCESS FINISHED WITH PROBLEMS
        Dim c As String() = _ComandoEnviar("DEPOSITSTATUS")

        ' This reader does not call _EventosKill, because it runs on the deposit poller thread and
        ' stopping pollers from there would end its own loop.
        If c Is Nothing Then
            'No ha respondido
            Return False
        End If

        ' Needs status, total entered and partial total in elements 1 to 3; any of them empty
        ' makes the poll count as failed.
        If c.GetUpperBound(0) < 3 Then
            Return False
        End If

        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(2)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(3)) Then
            Return False
        End If

        Status = _CIntSeguro(c(1))
        'Status1+ TotalEntrado2+ TotalParcial3
        Dim Ientrado As Integer = _CIntSeguro(c(2))
        Dim Iparcial As Integer = _CIntSeguro(c(3))
        ' Amounts arrive as integer hundredths and are always divided by 100, so "350" becomes
        ' 3.50 regardless of the currency's decimal count.
        TotalEntrado = CDec(Ientrado) / 100
        TotalParcial = CDec(Iparcial) / 100
        Return True
    End Function

    ''' <summary>
    ''' Para llamar desde el control publico
    ''' </summary>
    ''' <param name="CantidadCobrar"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _CmdBeginPay(CantidadCobrar As Decimal) As Boolean

        _EventosKill()

        ' The amount is converted to the machine's integer units by ConjuntoDinero before it is
        ' sent.
        Dim CantidadDeseadaEnteros As Integer = Me.ConjuntoDinero.DecimalToInteger(CantidadCobrar)
        Dim c As String() = _ComandoEnviar("BEGINPAY", CantidadDeseadaEnteros.ToString)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Sends the target amount, the accepted coin and bill lists and two fixed values, "0" and
    ''' "ES". Returns True only for a reply of "1"; the caller then starts the pay poller.
    ''' </summary>
    Private Function _CmdBeginPayEx(CantidadCobrar As Decimal) As Boolean

        _EventosKill()

        Dim CantidadDeseadaEnteros As Integer = Me.ConjuntoDinero.DecimalToInteger(CantidadCobrar)
        Dim LM As String = _ListaModedasAceptadas()
        Dim LB As String = _ListaBilletesAceptados()
        Dim AcumularSincrona As String = "0"
        Dim CambioInterno As String = "ES"
        Dim c As String() = _ComandoEnviar("BEGINPAYEX", CantidadDeseadaEnteros.ToString, LM, LB, AcumularSincrona, CambioInterno)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function _CmdEndPay(ByVal Accion As CR_EndPayAction) As Boolean

        _EventosKill()

        ' CStr on the enum sends its numeric value, so EndOK_DevuelveCambio goes out as "0".
        Dim c As String() = _ComandoEnviar("ENDPAY", CStr(Accion))
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) = "1" Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Waits in two phases after ENDPAY: PAYSTATUS every 10 ms while the pay status is 2 or 5, then
    ''' MACHINESTATUS every 100 ms while the machine reports 3 or 4. The change returned by the last
    ''' PAYSTATUS is stored for the base class, and success needs a final machine status of 1.
    ''' </summary>
    Private Function _CmdEndPayConEspera(Accion As CR_EndPayAction) As Boolean
        _EventosKill()
        If _CmdEndPay(Accion) = False Then
            Return False
        End If
        Dim i As Integer = 0
        Dim ms As CR_MachineStatus
        Dim Status As Integer
        Dim EntradaTotal As Decimal
        Dim EntradaParcial As Decimal
        Dim TotalDevuelto As Decimal
        ' A failed read leaves Status at its previous value, so an initial failure leaves it at 0
        ' and skips the first wait loop.
        _CmdPayStatus(Status, EntradaTotal, EntradaParcial, TotalDevuelto)
        Do While Status = 2 Or Status = 5 'STATE_END_PAY
            'STATE_END_PAYMENT:0:0:465:0:481:0x0000:16
            Application.DoEvents()
            Thread.Sleep(10)
            _CmdPayStatus(Status, EntradaTotal, EntradaParcial, TotalDevuelto)
        Loop
        ' Holds the returned amount from the last successful read, or 0 when every read failed.
        mEventoTotalCambioAutomatico = TotalDevuelto
        ms = _CmdMachineStatus()
        'Esperamos mientras siga ingresando o pagando
        Do While (ms = CR_MachineStatus.INGRESANDO_O_DEPOSITANDO _
            OrElse ms = CR_MachineStatus.PAGANDO)

            Application.DoEvents()
            Thread.Sleep(100)
            i = i + 1
            ms = _CmdMachineStatus()
        Loop

        'Cuando finaliza el proceso, si el estado es 1 estará ok, si hubiese fallo eléctrico, obstrucción o lo que fuese el estado sería 2 FUERA_DE_SERVICIO
        '-1   MAQUINA_NO_INICIALIZADA 
        '1 TODO_OK_Y_LISTO_PARA_OPERAR 
        If ms = CR_MachineStatus.TODO_OK_Y_LISTO_PARA_OPERAR Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Needs at least eight elements, all non-empty. Status comes from element 1, money entered
    ''' from element 3, the partial amount from element 4 and change returned from element 6;
    ''' elements 2, 5 and 7 are only checked for presence.
    ''' </summary>
    Private Function _CmdPayStatus(ByRef Status As Integer, ByRef TotalEntrado As Decimal, ByRef TotalParcial As Decimal, ByRef TotalDevuelto As Decimal) As Boolean
        Dim c As String() = _ComandoEnviar("PAYSTATUS")

        If c Is Nothing Then
            'No ha respondido
            Return False
        End If

        If c.GetUpperBound(0) < 7 Then
            Return False
        End If

        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(2)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(3)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(4)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(5)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(6)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(7)) Then
            Return False
        End If

        Status = _CIntSeguro(c(1))

        Dim Ientrado As Integer = _CIntSeguro(c(3))
        Dim Iparcial As Integer = _CIntSeguro(c(4))
        Dim IDevuelto As Integer = _CIntSeguro(c(6))
        ' Hundredths again: element 3 "465" becomes 4.65, and element 6 "16" becomes 0.16
        ' returned.
        TotalEntrado = CDec(Ientrado) / 100
        TotalParcial = CDec(Iparcial) / 100
        TotalDevuelto = CDec(IDevuelto) / 100
        Return True
    End Function


    ''' <summary>
    ''' LLama al CB
    ''' </summary>
    ''' <param name="iCantidadEntera"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _CmdDispenseAmount(iCantidadEntera As Integer) As Boolean

        ' The amount is already in integer units. After a reply of "1", MACHINESTATUS is polled
        ' without any sleep, only pumping UI events, until the machine stops reporting status 5.
        _EventosKill()


        Dim c As String() = _ComandoEnviar("DISPENSEAMOUNT", iCantidadEntera.ToString)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) <> "1" Then
            Return False
        Else
            Dim ms As CR_MachineStatus = _CmdMachineStatus()
            Do While ms = CR_MachineStatus.DISPENSANDO
                Application.DoEvents()
                ms = _CmdMachineStatus()
            Loop

            Return True
        End If
    End Function


    ''' <summary>
    ''' LLama al CB
    ''' </summary>
    ''' <param name="M"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _CmdDispenseDenominacion(M As ClsDineroCajonAutomatico) As Boolean

        ' Sends an empty first parameter, then "0" for a coin or "1" for anything else, the value,
        ' TotalUds and "0". A 500 bill with 3 units becomes DISPENSE;;1;500;3;0 inside the frame.
        _EventosKill()

        Dim CadenaAux As String = ""
        Dim TipoMoneda As String
        '0 es moneda, 1 es billete
        If M.EsMoneda Then
            TipoMoneda = "0"
        Else
            TipoMoneda = "1"
        End If
        Dim Denom As String = M.ValorInteger.ToString
        Dim Cantidad As String = M.TotalUds.ToString
        Dim Stacker As String = "0"
        Dim c As String() = _ComandoEnviar("DISPENSE", CadenaAux, TipoMoneda, Denom, Cantidad, Stacker)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) <> "1" Then
            Return False
        Else
            ' Like the other dispensing commands, it returns only after the machine leaves status
            ' 5, so callers looping over denominations send one at a time.
            Dim ms As CR_MachineStatus = _CmdMachineStatus()
            Do While ms = CR_MachineStatus.DISPENSANDO
                Application.DoEvents()
                ms = _CmdMachineStatus()
            Loop

            Return True
        End If
    End Function

    Private Function _CmdDispenseStatus(ByRef DispenseStatus As CR_DispenseStatusType, ByRef CantidadPagada As Decimal, ByRef CantidadPorPagar As Decimal) As Boolean
        'The status returns are the next:
        '*16000;0;0;0 : Sin Datos
        '*16000;1;200;100 : Iniciando Dispensacion
        '*16000;2;100;100 : Dispensando efectivo
        '*16000;3;350;150 : Finalizando Dispensacion
        '*16000;4;500;0   : Dispensacion finalizada
        Dim c As String() = _ComandoEnviar("DISPENSESTATUS")
        ' Runs on the dispense poller thread and does not call _EventosKill, so it can poll
        ' without stopping that poller.
        If c Is Nothing Then
            'No ha respondido
            Return False
        End If

        If c.GetUpperBound(0) < 3 Then
            Return False
        End If

        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(2)) Then
            Return False
        End If
        If String.IsNullOrEmpty(c(3)) Then
            Return False
        End If

        ' The cast is not range-checked; a value other than 4 or 5 just keeps the poller running.
        DispenseStatus = CType(_CIntSeguro(c(1)), CR_DispenseStatusType)

        Dim Ientrado As Integer = _CIntSeguro(c(2))
        Dim Iparcial As Integer = _CIntSeguro(c(3))
        ' In "*16000;3;350;150", element 2 gives 3.50 paid and element 3 gives 1.50 still to pay;
        ' both are written straight into the caller's variables.
        CantidadPagada = CDec(Ientrado) / 100
        CantidadPorPagar = CDec(Iparcial) / 100
        Return True
    End Function

    'This command only reads the content of each individual denomination in every container if the STOCKLEV_CUSTOM variable is set to “ALL”. If desired, the stocklevel can be retrieved for an individual container instead of using the STOCKLEV_CUSTOM=ALL configuration.

    'Answer:
    '    *100;5:0:0	SUCCESS
    Private Function _CmdGetStock(ByVal IDContainer As String) As String
        ' Does not stop pollers. Returns Nothing when the link fails, the reply is short, or both
        ' stock parts are empty, and RellenaContabilidad counts a container as read only when it
        ' gets text back.
        Dim c As String() = _ComandoEnviar("GETSTOCK", IDContainer)
        If c Is Nothing Then
            Return Nothing 'No hay comunicacion
        End If
        If c.GetUpperBound(0) < 3 Then
            Return Nothing 'No me han respondido bien
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return Nothing 'No me han respondido bien
        End If
        If c(2) Is Nothing Then
            Return Nothing 'No me han respondido bien
        End If
        If c(3) Is Nothing Then
            Return Nothing 'No me han respondido bien
        End If
        ' Both stock parts use the same "denomination:units" pair format, so joining them with a
        ' comma lets the caller parse them as one list: "200:4" and "1000:2" give "200:4,1000:2".
        If c(2) <> "" AndAlso c(3) <> "" Then
            Return c(2) & "," & c(3)
        ElseIf c(2) <> "" Then
            Return c(2)
        ElseIf c(3) <> "" Then
            Return c(3)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns True only when INITDB replies with "1"; any other reply, or none, returns False.
    ''' </summary>
    Private Function _CmdInitDB() As Boolean
        _EventosKill()

        Dim c As String() = _ComandoEnviar("INITDB")
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        Try
            If c(1) = "1" Then
                Return True
            End If
        Catch ex As Exception
        End Try

        Return False
    End Function

    Private Function _CmdManualDeposit(IDContainer As String, iDenominacion As Integer, iUds As Integer, EsBillete As Boolean) As Boolean
        ' The single "denomination:units" pair goes in the bill slot for bills and in the coin
        ' slot otherwise, with the other slot left empty.
        Dim Cadena As String = String.Format("{0}:{1}", iDenominacion, iUds)
        Dim MonedasDepositadas As String
        Dim BilletesDepositados As String
        If EsBillete Then
            MonedasDepositadas = ""
            BilletesDepositados = Cadena
        Else
            MonedasDepositadas = Cadena
            BilletesDepositados = ""
        End If
        Dim c As String() = _ComandoEnviar("MANUALDEPOSIT", IDContainer, MonedasDepositadas, BilletesDepositados)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        Try
            If c(1) = "1" Then
                Return True
            End If
        Catch ex As Exception

        End Try
        Return False
    End Function

    ''' <summary>
    ''' LLama al CB
    ''' </summary>
    ''' <param name="M"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _CmdEmptyConControlStatus(M As ClsDineroCajonAutomatico) As Boolean

        ' Sends the denomination's store container ID, the coin or bill flag, the value and "0" in
        ' the last slot, then waits while the machine reports status 5; the unit count is not
        ' sent.
        _EventosKill()

        ' Comes from InicializarConjuntoMonedas; a denomination with no store container sends an
        ' empty container slot.
        Dim ID_Contenedor As String = M.ID_ContainerAlmacen
        Dim TipoMoneda As String
        '0 es moneda, 1 es billete
        If M.EsMoneda Then
            TipoMoneda = "0"
        Else
            TipoMoneda = "1"
        End If
        Dim Denom As String = M.ValorInteger.ToString
        Dim Cantidad As String = M.TotalUds.ToString
        Dim Stacker As String = "0"
        Dim c As String() = _ComandoEnviar("EMPTY", ID_Contenedor, TipoMoneda, Denom, Stacker)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) <> "1" Then
            Return False
        Else
            Dim ms As CR_MachineStatus = _CmdMachineStatus()
            Do While ms = CR_MachineStatus.DISPENSANDO
                Application.DoEvents()
                ms = _CmdMachineStatus()
            Loop

            Return True
        End If
    End Function

    ''' <summary>
    ''' LLama al CB
    ''' </summary>
    ''' <param name="IDContainer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _CmdEmptyManualConControlStatus(IDContainer As String, EmptyCoinList As String, EmptyBillList As String) As Boolean
        'MANUAL EMPTY 
        'Comand: MANUAL EMPTY
        'Parameters:
        'Parameter 1: Container ID to be dispensed.
        'Parameter 2: Bills list to be dispensed. Denomination : quantity separated by the character “|”.
        'Parameter 3: Coins list to be dispensed. Denomination : quantity separated by the character “|”.
        'Parameter 4: Stacker. (Optional) With value “0” it is not send to the Stacker. With value “1” it is send to the Stacker.
        'Answer:
        '    * sequence number;1 							SUCCESS
        '    * sequence number;0 							ERROR DISPENSING COINS OR BILLS (check database)
        '    * sequence number;ERROR:BADPARAM:1   			ERROR BADPARAM = Denominations or quantity are not Integer

        'Example:
        '    Command: &H2;MANUALEMPTY:Cont3:200:1:0|8:10|&H3;

        _EventosKill()

        ' The stored pipe lists are converted to commas before sending, so "1|2|5" goes out as
        ' "1,2,5". Only the local copies change, not the container's fields.
        EmptyCoinList = EmptyCoinList.Replace("|", ",")
        EmptyBillList = EmptyBillList.Replace("|", ",")

        ' The coin list goes in the second parameter slot and the bill list in the third.
        Dim c As String() = _ComandoEnviar("MANUALEMPTY", IDContainer, EmptyCoinList, EmptyBillList)
        If c Is Nothing Then
            Return False
        End If
        If c.GetUpperBound(0) < 1 Then
            Return False
        End If
        If String.IsNullOrEmpty(c(1)) Then
            Return False
        End If
        If c(1) <> "1" Then
            Return False
        Else
            Dim ms As CR_MachineStatus = _CmdMachineStatus()
            Do While ms = CR_MachineStatus.DISPENSANDO
                Application.DoEvents()
                ms = _CmdMachineStatus()
            Loop

            Return True
        End If
    End Function


#End Region


#End Region

#Region "Eventos"
    ''' <summary>
    ''' For each poller whose flag is set, it clears the flag so the loop exits at its next check,
    ''' waits up to 500 ms, aborts the thread if it is still running, and drops the reference.
    ''' Errors are swallowed, and a poller whose flag is already False is left alone.
    ''' </summary>
    Private Sub _EventosKill()

        If mEventoDepositStatus = True Then
            mEventoDepositStatus = False
            If mHiloDepositStatus IsNot Nothing Then
                Try
                    ' 500 ms covers the 100 to 200 ms sleep of each poller plus one status command
                    ' in most cases, but a reply wait inside _ComandoEnviar can take up to 5 s.
                    mHiloDepositStatus.Join(500)

                    If mHiloDepositStatus.ThreadState <> System.Threading.ThreadState.Stopped Then
                        mHiloDepositStatus.Abort()
                    End If
                    mHiloDepositStatus = Nothing
                Catch ex As Exception
                End Try
            End If
        End If
        If mEventoPayStatus = True Then
            mEventoPayStatus = False
            If mHiloPayStatus IsNot Nothing Then
                Try
                    mHiloPayStatus.Join(500)

                    If mHiloPayStatus.ThreadState <> System.Threading.ThreadState.Stopped Then
                        mHiloPayStatus.Abort()
                    End If
                    mHiloPayStatus = Nothing
                Catch ex As Exception
                End Try
            End If
        End If

        If mEventoDispenseStatus = True Then
            mEventoDispenseStatus = False
            If mHiloDispenseStatus IsNot Nothing Then
                Try
                    mHiloDispenseStatus.Join(500)

                    If mHiloDispenseStatus.ThreadState <> System.Threading.ThreadState.Stopped Then
                        mHiloDispenseStatus.Abort()
                    End If
                    mHiloDispenseStatus = Nothing
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

#Region "Depositófono Oficial"
    Private Sub _EventosArrancarDepositStatus()
        ' The flag is set before Start so the new thread's loop condition is already True when it
        ' first checks it.
        mEventoDepositStatus = True
        mHiloDepositStatus = New System.Threading.Thread(AddressOf _EventosRutinaDepositStatus)
        mHiloDepositStatus.Start()
    End Sub

    ''' <summary>
    ''' Every 100 ms it reads DEPOSITSTATUS and reports the cumulative total entered on each
    ''' successful read, even when the total has not changed. An exception ends the thread and
    ''' leaves its flag set.
    ''' </summary>
    Private Sub _EventosRutinaDepositStatus()
        Dim Estado As Integer
        Dim TotalEntrado As Decimal
        Dim TotalParcial As Decimal
        Try
            Do While mEventoDepositStatus = True
                If _CmdDepositStatus(Estado, TotalEntrado, TotalParcial) Then
                    'Por cada entrada recibida, contabilizamos el dinero entrado.
                    zLanzarHayEntradaDinero(TotalEntrado)
                End If

                Thread.Sleep(100)
            Loop
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Payófono Oficial"
    'Lanza la rutina de consulta del pago como hilo
    Private Sub _EventosArrancarPayStatus()
        ' Set before Start, as for the deposit poller, so the loop runs from its first check.
        mEventoPayStatus = True
        mHiloPayStatus = New System.Threading.Thread(AddressOf _EventosRutinaPayStatus)
        mHiloPayStatus.Start()
    End Sub

    ''' <summary>
    ''' Same pattern as the deposit poller, but it reads PAYSTATUS and reports element 3 as the
    ''' total entered.
    ''' </summary>
    Private Sub _EventosRutinaPayStatus()
        Dim Estado As Integer
        Dim TotalEntrado As Decimal
        Dim TotalParcial As Decimal
        Dim TotalDevuelto As Decimal
        Try
            Do While mEventoPayStatus = True
                If _CmdPayStatus(Estado, TotalEntrado, TotalParcial, TotalDevuelto) Then
                    'Por cada entrada recibida, contabilizamos el dinero entrado.
                    zLanzarHayEntradaDinero(TotalEntrado)
                End If

                Thread.Sleep(100)
            Loop
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Dispensófono"
    'Lanza la rutina de consulta de la dispensación como hilo
    Private Sub _EventosArrancarDispenseStatus()
        ' Set before Start; PagoDirecto waits on this same flag, so it must be True before that
        ' wait begins.
        mEventoDispenseStatus = True
        mHiloDispenseStatus = New System.Threading.Thread(AddressOf _EventosRutinaDispenseStatus)
        mHiloDispenseStatus.Start()
    End Sub

    ''' <summary>
    ''' Written by PagoDirecto before the dispense and then updated by the dispense poller on each
    ''' successful read.
    ''' </summary>
    Private mCantidadPagada As Decimal
    Private mCantidadPorPagar As Decimal
    ''' <summary>
    ''' Unlike the other pollers, this one clears its own flag when the dispense ends well or badly,
    ''' or when a read fails, which releases the wait loop in PagoDirecto.
    ''' </summary>
    Private Sub _EventosRutinaDispenseStatus()
        Dim DispenseStatus As CR_DispenseStatusType
        Try
            Do While mEventoDispenseStatus = True
                If _CmdDispenseStatus(DispenseStatus, mCantidadPagada, mCantidadPorPagar) Then
                    If DispenseStatus = CR_DispenseStatusType.DispensacionFinalizadaBien Then
                        mEventoDispenseStatus = False
                    End If
                    If DispenseStatus = CR_DispenseStatusType.DispensacionFinalizadaMal Then
                        mEventoDispenseStatus = False
                    End If
                Else
                    mEventoDispenseStatus = False
                End If

                ' The flag is checked only after this 200 ms sleep, so PagoDirecto is released
                ' about 200 ms after the final status arrives.
                Thread.Sleep(200)
            Loop
        Catch ex As Exception
        End Try
    End Sub
#End Region

#End Region

#Region "Funciones internas"

    ''' <summary>
    ''' Builds a comma-separated list of enabled coin values in set order. Coins 10, 20 and 50 with
    ''' 20 disabled give "10,50", and an empty string results when no coin qualifies.
    ''' </summary>
    Private Function _ListaModedasAceptadas() As String
        Dim Cadena As String = ""

        For Each C As ClsDineroCajonAutomatico In Me.ConjuntoDinero.ListaDinero
            If C.EsMoneda AndAlso Not C.Deshabilitar Then
                If Cadena = "" Then
                    Cadena = C.ValorInteger.ToString
                Else
                    Cadena = Cadena & "," & C.ValorInteger.ToString
                End If
            End If
        Next

        Return Cadena
    End Function

    ''' <summary>
    ''' Same rule for bills: EsBillete entries not marked Deshabilitar, joined by commas in set
    ''' order.
    ''' </summary>
    Private Function _ListaBilletesAceptados() As String
        Dim Cadena As String = ""
        For Each C As ClsDineroCajonAutomatico In Me.ConjuntoDinero.ListaDinero
            If C.EsBillete AndAlso Not C.Deshabilitar Then
                If Cadena = "" Then
                    Cadena = C.ValorInteger.ToString
                Else
                    Cadena = Cadena & "," & C.ValorInteger.ToString
                End If
            End If
        Next

        Return Cadena
    End Function

    ''' <summary>
    ''' Converts reply fields without throwing: Nothing, an empty string or text that CInt rejects
    ''' all become 0, so a bad field reads as denomination 0 or amount 0.
    ''' </summary>
    Private Function _CIntSeguro(s As String) As Integer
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
    ''' Holds the lock from building the frame to splitting the reply. It returns Nothing when the
    ''' same thread is already waiting, the link is missing, writing fails, nothing arrives within
    ''' about 5 s, or the reply is not one STX...ETX frame of more than 2 bytes.
    ''' </summary>
    Private Function _ComandoEnviar(Comando As String, ParamArray Parametros As String()) As String()

        Dim DataReceived As Byte() = New Byte(10000) {}
        Dim resp As String = Nothing

        SyncLock mObjetoBloqueo
        ' SyncLock lets the thread that holds it enter again, so this check is what rejects a
        ' command started by Application.DoEvents during another command's reply wait.
        If mEsperandoRespuesta Then Return Nothing
        ' Prepare the request
        _SendBufferInit()
        ' GETSTOCK with "14" is framed as STX, "GETSTOCK;14", ETX; a Nothing or empty parameter
        ' still writes its separator, which keeps later parameters in position.
        _SendBufferAdd(STX)
        _SendBufferAdd(Comando)
        If Parametros IsNot Nothing Then
            For Each P As String In Parametros
                _SendBufferAdd(SEP)
                If P IsNot Nothing Then
                    If P <> "" Then
                        _SendBufferAdd(P)
                    End If
                End If
            Next
        End If
        _SendBufferAdd(ETX)

        ' Checked after the frame is built; a missing stream returns Nothing before anything is
        ' sent.
        If CRLink Is Nothing Then
            Return Nothing
        End If

            'quitamos todo lo que haya en el buffer de recepción
            While CRLink.DataAvailable
                ' Stale bytes, such as a reply that arrived after an earlier timeout, are
                ' discarded so they are not read as this command's answer.
                CRLink.Read(DataReceived, 0, DataReceived.Length)
            End While

            'Enviamos el comando realmente
            Try
                CRLink.Write(SendBuffer, 0, SendLength)
                CRLink.Flush()
            Catch ex As Exception
                Return Nothing
            End Try

            ' Receive the TCP Server response.
            Try
                'Queremos 5 segundos de timeout para recibir respuesta
                mEsperandoRespuesta = True
                ' 50 checks 100 ms apart give a wait of about 5 s; the Finally clears the waiting
                ' flag even if DataAvailable throws.
                Try
                    For j = 0 To 49
                        If CRLink.DataAvailable Then
                            Exit For
                        End If
                        Application.DoEvents()
                        Thread.Sleep(100)
                    Next
                Finally
                    mEsperandoRespuesta = False
                End Try

                ' The reply is read in a single call of up to 10001 bytes, so it must arrive whole
                ' and end with ETX, or it is rejected.
                If CRLink.DataAvailable Then
                    ' We want to receive something
                    Dim DataLength As Int32 = CRLink.Read(DataReceived, 0, DataReceived.Length)

                    Dim ResponseData As String

                    ' There is no minimum response length
                    If DataLength <= 2 Then
                        Return Nothing
                    End If

                    ' Packet must begin with STX
                    If DataReceived(0) <> STX Then
                        Return Nothing
                    End If

                    ' Packet must End with ETX
                    If DataReceived(DataLength - 1) <> ETX Then
                        Return Nothing
                    End If

                    ' Only the bytes between STX and ETX are decoded as ASCII; splitting them on
                    ' semicolons gives element 0 followed by the result fields.
                    ResponseData = System.Text.Encoding.ASCII.GetString(DataReceived, 1, DataLength - 2)

                    resp = ResponseData
                Else
                    'No ha respondido en 5 segundos, tenemos un serio problema
                    Return Nothing
                End If


            Catch ex As Exception
                'No responde bien, habría que recuperar la conectividad TCP/IP
                Return Nothing
            End Try
        End SyncLock

        ' resp is set on the only path that reaches here, because every failure returns Nothing
        ' earlier.
        Return resp.Split(SepArrayPtoComa)
    End Function

    ''' <summary>
    ''' Resetting the length is enough, because a new frame overwrites the buffer from index 0.
    ''' </summary>
    Private Sub _SendBufferInit()
        SendLength = 0
    End Sub

    ''' <summary>
    ''' Appends one byte and advances SendLength, which must stay within the 10001-byte buffer.
    ''' </summary>
    Private Sub _SendBufferAdd(ByVal b As Byte)
        SendBuffer(SendLength) = b
        SendLength += 1
    End Sub

    Private Sub _SendBufferAdd(ByVal s As String)
        ' ASCII encoding replaces any character outside ASCII with '?', so parameters are sent as
        ' 7-bit text.
        Dim AsciiBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(s)
        For Each b In AsciiBytes
            _SendBufferAdd(b)
        Next
    End Sub

#End Region

#Region "Implements"

    ''' <summary>
    ''' Pollers are stopped before the stream closes so no thread is left reading a closed link.
    ''' Each field is set to Nothing, which makes later commands return Nothing, and errors during
    ''' closing are swallowed.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        _EventosKill()
        Try
            If CRLink IsNot Nothing Then
                CRLink.Close()
                CRLink.Dispose()
                CRLink = Nothing
            End If
        Catch ex As Exception
        End Try
        ' Closed separately so a failure while closing the stream does not stop the client from
        ' being released.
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
