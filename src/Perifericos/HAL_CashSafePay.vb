Imports System.Text
Imports System.Threading
Imports com.gunnebo.safepay.pos
Imports Microsoft.PointOfService

''' <summary>
''' Hardware layer over the SafePay recycler. As SafePayListener it receives device events through
''' the handle methods below.
''' </summary>
Public Class HAL_CashSafePay
    Inherits HAL_CajonAutomatico
    Implements SafePayListener
    '****************************************************************************************************
    '
    ' Clase encargada de implementar la capa de abstracción de hardware sobre Gunnebo&SafePay
    '
    '****************************************************************************************************

    Private SP As Global.com.gunnebo.safepay.pos.SafePaySP
    Private Servidor As String
    Private Puerto As Integer
    Private VersionDriver As String
    Private ActivarLog As Boolean
    Private mLimit1 As Decimal
    Private mLimit2 As Decimal
    Private mModoAdmision As Boolean


    Private DivisorDecimales As Decimal

    Private mLogLevel As Byte
    Private mLogDir As String = "C:\"
    Private mCurrency As String = "EUR"

    Private mOrigenAdmision As OrigenTransaccion

    Private mCantidadPagada As Decimal
    Private mCantidadPorPagar As Decimal

    Private mSafePayStatusMsg(31) As String

#Region "Constructor"
    Public Sub New(nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas As DataRow(), ByVal LogLevel As Byte, ByVal LogDir As String)
        MyBase.New(nDecimales, drCajonAutomatico)
        ConjuntoDineroRealmenteDispensable = New List(Of ClsDineroCajonAutomatico)()

        mLogLevel = LogLevel
        mLogDir = LogDir

        ' Device amounts are integers in the smallest unit. With 2 decimals the divisor is 100, so
        ' 1250 from the device means 12.50.
        DivisorDecimales = Math.Pow(10, nDecimales)
        mModoAdmision = False

        ' The status texts are filled before the device is contacted, so any status decoding finds
        ' them.
        ComponerCadenaStatus()

        '
        ' Todos estos dispositivos tienen la capacidad de actuar como BackOffice
        '
        mAdmiteBackOffice = True
        mAdmiteGestionAtascos = True

        Call FormEspera.MostrarMensaje(Traducs.Traduc(17502)) '"Inicializando Cajon Monedero Gunnebo&SafePay"

        ' An empty string means success. On failure the device is closed, the protocol is stopped
        ' and SP is dropped, so InicializarConjuntoMonedas, which queries SP, is skipped.
        ErrorCreacionDispositivo = ConstructorInterno(drCajonAutomatico, DrMonedas)

        If ErrorCreacionDispositivo = "" Then
            mActivo = True
            InicializarConjuntoMonedas(drCajonAutomatico, Drmonedas)
        Else
            mActivo = False
            LiberarRecursos()
        End If
        FormEspera.Ocultar()
    End Sub

    Private Function ConstructorInterno(ByVal drCajonAutomatico As DataRow, ByVal DrMonedas As DataRow()) As String
        Try
            SP = New Global.com.gunnebo.safepay.pos.SafePaySP

            If SP Is Nothing Then Return Traducs.Traduc(17503) '"Error inicializando DLL Gunnebo&SafePay"
        Catch ex As Exception
            Return String.Format(Traducs.Traduc(17504), ex.Message)
        End Try

        Try
            If drCajonAutomatico IsNot Nothing Then
                Servidor = drCajonAutomatico.Item("SafePayIP")
                Puerto = drCajonAutomatico.Item("SafePayPort")
                ActivarLog = drCajonAutomatico.Item("SafePayLog")

                mLimit1 = drCajonAutomatico.Item("SafePayLimit1")
                mLimit2 = drCajonAutomatico.Item("SafePayLimit2")
            End If
            ' Defaults: an empty address becomes the local machine, and port 0 becomes 20703.
            If Servidor Is Nothing OrElse Servidor = "" Then Servidor = "127.0.0.1"
            If Puerto = 0 Then Puerto = 20703
            ' A limit of zero or below means no limit, which is stored as Decimal.MaxValue.
            If mLimit1 <= 0 Then
                mLimit1 = Decimal.MaxValue
            End If
            If mLimit2 <= 0 Then
                mLimit2 = Decimal.MaxValue
            End If

            Dim rslt As String

            rslt = SafePay_InicializarDispositivo()
            If rslt <> "" Then Return rslt

        Catch ex As Exception
            Return String.Format(Traducs.Traduc(17504), ex.Message) '"Error inicializando Gunnebo&SafePay"
        End Try

        ' The constructor's result is Habilitar's result, so an empty string means the device
        ' opened and is enabled.
        Return Habilitar(True)
    End Function

    ''' <summary>
    ''' The index is the bit position in the status word from SP.Status, so the array has one entry
    ''' for each of the 32 bits. Bits 0 to 15 are state flags and are never listed as errors. The
    ''' empty entries are bits with no text.
    ''' </summary>
    Private Sub ComponerCadenaStatus()
        mSafePayStatusMsg(0) = "SafePay is open."
        mSafePayStatusMsg(1) = "Dispense active. Set while dispense is performed."
        mSafePayStatusMsg(2) = "Deposit active. Set while deposit state is active."
        mSafePayStatusMsg(3) = "Deposit fixed. Set when deposit has been fixed."
        mSafePayStatusMsg(4) = ""
        mSafePayStatusMsg(5) = ""
        mSafePayStatusMsg(6) = "Front cassette present and latched"
        mSafePayStatusMsg(7) = "Rear cassette present and latched"
        mSafePayStatusMsg(8) = "Coin feeder running."
        mSafePayStatusMsg(9) = "Unfixed deposits available"
        mSafePayStatusMsg(10) = ""
        mSafePayStatusMsg(11) = ""
        mSafePayStatusMsg(12) = Traducs.Traduc(17606) '"Jam in top slot (E1)"
        mSafePayStatusMsg(13) = Traducs.Traduc(17607) '"Coin jam (E2)"
        mSafePayStatusMsg(14) = Traducs.Traduc(17608) '"Recognition warning (E3)"
        mSafePayStatusMsg(15) = ""
        mSafePayStatusMsg(16) = Traducs.Traduc(17609) '"Transport jam (E4)"
        mSafePayStatusMsg(17) = Traducs.Traduc(17610) '"Transport error (E5)"
        mSafePayStatusMsg(18) = Traducs.Traduc(17611) '"Head error (E6)"
        mSafePayStatusMsg(19) = Traducs.Traduc(17612) '"Cassette error (E7)"
        mSafePayStatusMsg(20) = Traducs.Traduc(17613) '"Cassette full. The front cassette is full. No harm is done."
        mSafePayStatusMsg(21) = Traducs.Traduc(17614) '"Recognition error (E8). No harm is done"
        mSafePayStatusMsg(22) = ""
        mSafePayStatusMsg(23) = Traducs.Traduc(17615) '"Printer busy"
        mSafePayStatusMsg(24) = Traducs.Traduc(17616) '"Printer no paper"
        mSafePayStatusMsg(25) = Traducs.Traduc(17617) '"Cash register closed"
        mSafePayStatusMsg(26) = Traducs.Traduc(17618) '"Cash register error"
        mSafePayStatusMsg(27) = Traducs.Traduc(17619) '"Bank not ready"
        mSafePayStatusMsg(28) = Traducs.Traduc(17620) '"QD error"
        mSafePayStatusMsg(29) = Traducs.Traduc(17621) '"Unknown note"
        mSafePayStatusMsg(30) = Traducs.Traduc(17622) '"Int/CP Server busy"
        mSafePayStatusMsg(31) = Traducs.Traduc(3671) '"Desconocido"
    End Sub
#End Region


#Region "Propiedades, estado y operaciones generales"

    ''' <summary>
    ''' A full restart: close, stop the protocol, then select and start it again, re-register the
    ''' event handler, and open. Only a failure in the protocol stage returns text.
    ''' </summary>
    Public Overrides Function Reiniciar() As String
        Dim op As String = mOperadorActivo
        SafePay_CerrarDispositivo()
        SafePay_CerrarProtocolo()
        Dim rslt As String = SafePay_InicializarDispositivo()
        If rslt <> "" Then
            Return rslt
        End If
        If SafePay_AbrirDispositivo(op) Then mOperadorActivo = op
        Return ""
    End Function

    Public Overrides Function AdmiteConsultaContinuaTimerEnContabilidad() As Boolean
        Return True
    End Function

    Public Overrides Function AdmiteCancelarAdmisionEnContabilidad() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Contabilidad_DebeActualizarse makes the next RellenaContabilidad reread the device. rslt is
    ''' the Boolean outcome of Open, and a False result yields the translated error text.
    ''' </summary>
    Public Overrides Function Habilitar(b As Boolean) As String
        Try
            If b = True Then
                Contabilidad_DebeActualizarse = True
                Dim rslt = SafePay_AbrirDispositivo(OperadorActivo)

                ' Estas son un par de llamadas para "limpiar" el estado de la clase. 
                ' De protocolo habríamos de llamar DepositEnd(), pero una cancel·lació al moure qualsevol moneda pot provocar estat transitori d'error.
                SafePay_DepositEnd(OrigenTransaccion.UtilidadContabilidad, True)
                ' SafePay_Dispense with 0 sends SimulateDispense first, and Dispense only if the
                ' simulation returns 0.
                SafePay_Dispense(0, OrigenTransaccion.UtilidadContabilidad)

                MyBase.Habilitar(rslt)
                If rslt = False Then
                    Return Traducs.Traduc(17505)
                End If
            Else
                SafePay_CerrarDispositivo()
                MyBase.Habilitar(False)
            End If
        Catch ex As Exception
            MyBase.Habilitar(False)
            Return ex.Message
        End Try
        Return ""
    End Function

    Public Overrides Sub InicializarConjuntoMonedas(ByVal drCajonAutomatico As DataRow, ByVal DrMonedas As DataRow())
        Try
            Dim SB_Pagable As New StringBuilder(50000)
            Dim SB_Cobrable As New StringBuilder(50000)

            'Gunnebo&SafePay, a través del método GetCurrencyUnitInfo, tiene la capacidad de informar de los conjuntos de
            'denominaciones Pagables y Cobrables simultáneamente (en una única llamada).
            Call SafePay_ListaDenominacionesPagablesCobrables(SB_Pagable, SB_Cobrable)
            ' Each reply is expected as "coins;notes", for example "10,20,50;500,1000". If the
            ' ';' is missing, index 1 throws, the Catch below swallows it, and the base
            ' initialization still runs with whatever was added.
            Dim CadenaPagables() As String = SB_Pagable.ToString.Split(New Char() {";"c}, StringSplitOptions.None)
            Dim Monedaspagables() As String = CadenaPagables(0).ToString.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim BilletesPagables() As String = CadenaPagables(1).ToString.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)

            Dim CadenaCobrables() As String = SB_Cobrable.ToString.Split(New Char() {";"c}, StringSplitOptions.None)
            Dim MonedasCobrables() As String = CadenaCobrables(0).ToString.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim BilletesCobrables() As String = CadenaCobrables(1).ToString.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)

            'Al menos en teoría, podemos intercalar llamadas al método GetCurrencyUnitInfo, intercalándolo con SetCurrencyUnitInfo, como para 
            'configurar el conjunto de denominaciones. No obstante el método SetCurrencyUnitInfo nos responde sistemáticamente con ERROR con lo
            'cual no hay manera de configurarlas, si es que en algún momento llegara a tener sentido.

            Call _InicializaDenominacion(Monedaspagables, True, False, True, False)
            Call _InicializaDenominacion(BilletesPagables, True, False, False, True)
            Call _InicializaDenominacion(MonedasCobrables, False, True, True, False)
            Call _InicializaDenominacion(BilletesCobrables, False, True, False, True)

            For Each X As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
                ConjuntoDineroRealmenteDispensable.Add(X.DameDuplicadoCopia)
            Next X

        Catch ex As Exception

        End Try

        Call MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
    End Sub

    ''' <summary>
    ''' Denominations arrive as integers in device units. CInt throws on non-numeric text. A new
    ''' entry starts with zero units and no flags, and then gets the flags asked for.
    ''' </summary>
    Private Sub _InicializaDenominacion(ByVal Denominaciones() As String, ByVal Pagable As Boolean, ByVal Cobrable As Boolean, ByVal EsMoneda As Boolean, EsBillete As Boolean)
        If Denominaciones Is Nothing Then Exit Sub
        For Each Den In Denominaciones
            Dim iDen As Integer = CInt(Den)
            Dim X As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(iDen)
            If X Is Nothing Then
                X = ConjuntoDinero.AddInteger(iDen)
                X.TotalUds = 0
                X.EsMoneda = False
                X.EsBillete = False
                X.Cobrable = False
                X.Pagable = False
            End If
            If EsMoneda Then X.EsMoneda = True
            If EsBillete Then X.EsBillete = True
            If Pagable Then X.Pagable = True
            If Cobrable Then X.Cobrable = True
        Next
    End Sub

    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()
        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub

    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)
        Dim Mx As ClsDineroCajonAutomatico

        If mActivo = False Then Exit Sub
        If Contabilidad_DebeActualizarse = False Then Exit Sub

        ' mModoAdmision is True only between a successful BeginDeposit and SafePay_DepositEnd or
        ' SafePay_CerrarDispositivo. It picks which branch refreshes the counts.
        If mModoAdmision = False Then
            For Each Mx In ConjuntoDinero.ListaDinero
                Mx.TotalAlmacenUds = 0
                Mx.TotalStackerUds = 0
                Mx.TotalUds = 0
            Next

            '
            ' En modo contabilidad NO tenemos desglose en almacén y Stacker por separado. 
            ' Sumamos ambos conjuntos, pues en algunos casos se dispensa del Stacker el Cambio. 
            ' (Pagos de producto, no el cambio de una entrada.)

            RellenaContabilidadInterna()

            ' This snapshot is the baseline that deposit-mode refreshes restore. It is taken only
            ' after a full read outside a deposit.
            Call ConjuntoDinero.CopiaSeguridadRealizar()
        Else
            ' During a deposit, the counts go back to the snapshot taken outside deposit mode, and
            ' the deposited units are added on top. Repeated polling therefore never adds the same
            ' deposit twice.
            Call ConjuntoDinero.CopiaSeguridadRestaurar(ClsConjuntoDinero.TipoDinero.Billetes_y_Monedas)

            For Each R As CashCount In SafePay_ContabilidadAdmitida()
                Mx = ConjuntoDinero.BuscarMonedaInteger(R.NominalValue)
                If Mx IsNot Nothing Then
                    Mx.TotalAlmacenUds += R.Count
                    Mx.TotalUds += R.Count
                End If
            Next
        End If

        ' Llamada para inicializar la lista de dinero que puede dispensarse. 
        SafePay_ContabilidadDispensable(ConjuntoDineroRealmenteDispensable)

        Call Contabilidad_RealizadaOK()
    End Sub
    ''' <summary>
    ''' Counts are added, not assigned, so the caller must zero them first. Denominations not in
    ''' ConjuntoDinero are ignored.
    ''' </summary>
    Private Sub RellenaContabilidadInterna()
        Dim LCAlmacen As New List(Of CashCount)
        Dim LCStacker As New List(Of CashCount)
        Dim MXCashUnit As ClsDineroCajonAutomatico

        Call SafePay_ContabilidadDesglosada(LCAlmacen, LCStacker)

        For Each R As CashCount In LCAlmacen
            MXCashUnit = ConjuntoDinero.BuscarMonedaInteger(R.NominalValue)
            If MXCashUnit IsNot Nothing Then
                MXCashUnit.TotalUds += R.Count
                MXCashUnit.TotalAlmacenUds += R.Count
            End If
        Next
        For Each R As CashCount In LCStacker
            MXCashUnit = ConjuntoDinero.BuscarMonedaInteger(R.NominalValue)
            If MXCashUnit IsNot Nothing Then
                MXCashUnit.TotalUds += R.Count
                MXCashUnit.TotalStackerUds += R.Count
            End If
        Next
    End Sub

    ''' <summary>
    ''' Parses "value:count" groups. With DivisorDecimales 100, "500:3" adds 3 units to the 5.00
    ''' denomination. Groups with value 0 are skipped.
    ''' </summary>
    Private Sub _ProcesaContabilidadPorGrupo(ByVal sCadena As String, ByVal EsStacker As Boolean)
        Dim Grps() As String = sCadena.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        For iG As Integer = 0 To Grps.Length - 1
            Dim Cads() As String = Grps(iG).Split(New Char() {":"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim dvalor As Decimal = CDec(Cads(0)) / DivisorDecimales
            Dim NumUnidades As Integer = CInt(Cads(1))
            If dvalor = 0D Then Continue For
            For Each Mx In ConjuntoDinero.ListaDinero
                If Mx.ValorDecimal <> dvalor Then Continue For
                If EsStacker = False Then
                    Mx.TotalAlmacenUds += NumUnidades
                Else
                    Mx.TotalStackerUds += NumUnidades
                End If
                Mx.TotalUds += NumUnidades
            Next
        Next
    End Sub

    ''' <summary>
    ''' The origin is kept so SafePay_DepositEnd can send the matching transaction code. The
    ''' automatic-change total is reset before the base class starts its own state.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
        If mActivo = False Then Return Traducs.Traduc(4010) '"Dispositivo no conectado

        mOrigenAdmision = Origen

        mEventoTotalCambioAutomatico = 0D
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)
        ' Any device error reported by the status word stops the deposit before BeginDeposit is
        ' sent.
        Dim ErrorDesc = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If ErrorDesc <> "" Then Return ErrorDesc

        Try
            If SafePay_DepositBegin() = True Then
                Return ""
            Else
                Return "ERROR BEGIN DEPOSIT"
            End If
        Catch ex As Exception
            Return Traducs.Traduc(4094)
        End Try
    End Function

    ''' <summary>
    ''' Counts are marked stale before anything else, and SafePay_DepositEnd leaves deposit mode.
    ''' The next refresh therefore does a full read. HeCancelado True discards the amount instead of
    ''' reporting it.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Contabilidad_DebeActualizarse = True
        If mActivo = False Then Return Traducs.Traduc(4010) '"Dispositivo no conectado

        Try
            SafePay_DepositEnd(Me.mOrigenAdmision, HeCancelado)
        Catch ex As Exception
            Return Traducs.Traduc(4094)
        End Try

        Return "" '"OK
    End Function

    ''' <summary>
    ''' Only an exception produces error text. CambiosAnyadidos is not written here.
    ''' </summary>
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String
        Dim Rslt As String

        ' El cajón automático brinda la capacidad de dispensar "cambio acumulado" 
        '
        ' IMPORTANTE: Con el cajón automático no hay desglose y, por tanto, el cambio NO SE ACUMULA. 
        ' Lo que se recibe en "CambiosAnyadidos" es la diferencia "real" de caja que, a lo largo de toda la operación, debería haberse
        ' aumentado (por entrada) o disminuido (por salida)

        Try
            Dim CantidadEntera As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)
            mCantidadPagada = Decimal.Zero
            mCantidadPorPagar = CantidadEntera


            SafePay_Dispense(CantidadEntera, Origen)
        Catch ex As Exception
            Return ex.Message
        End Try

        Contabilidad_DebeActualizarse = True
        Return ""
    End Function

    Public Overrides Function PagoDirectoDesglosado(ByVal Mx As List(Of ClsDineroCajonAutomatico), ByVal Origen As OrigenTransaccion) As String
        Dim Errs As String = ""
        Try
            Call SafePay_DispensePorDenominacion(Mx, Origen)
        Catch ex As Exception
            Errs = ex.Message
        End Try

        Contabilidad_DebeActualizarse = True
        Return Errs
    End Function

    Public Overrides Function EnviarAlStacker() As String
        Dim Errs As String = ""
        ' Notes are moved down to the base level first, and then surplus coins are paid out one
        ' denomination at a time. Errors of both steps reach Errs.
        If SafePay_NoteTransfer(DumpMode.Modo1_BaseLevel) = False Then
            Errs = Traducs.Traduc(17506) '"No puedo traspasar el cambio al stacker"
        End If

        Dim ldm As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaMonedasToStack()
        If ldm Is Nothing OrElse ldm.Count = 0 Then Return Errs

        ' La llamada al método SafePay_ContabilidadDispensable(), nos carga en el conjunto de Cashunits sus valores mínimos/máximos reales
        ' (en "modo stack", los mostraremos como 0/0)
        Dim LCD As List(Of CashCount) = SafePay_ContabilidadDispensable()

        For Each Mx As ClsDineroCajonAutomatico In ldm
            If Mx.TotalUds = 0 Then Continue For
            For Each Cnt As CashCount In LCD
                If Cnt.NominalValue = Mx.ValorInteger Then
                    ' Clamps the request to what the device reports. For example, asking for 12
                    ' units with 8 reported dispenses 8. A denomination missing from LCD keeps its
                    ' requested count.
                    If Mx.TotalUds <= Cnt.Count Then Exit For
                    Mx.TotalUds = Cnt.Count
                    Exit For
                End If
            Next
            If Mx.TotalUds > 0 Then
                zLanzarAvisoCajon(String.Format(Traducs.Traduc(4134), Mx.TotalUds, Mx.Descriptor))
                Dim ErrMx As String = PagoDirectoDesglosado(New List(Of ClsDineroCajonAutomatico) From {Mx}, OrigenTransaccion.UtilidadContabilidad)
                If ErrMx <> "" Then Errs = zAddError(Errs, ErrMx)
            End If
        Next
        Return Errs
    End Function

    Protected Overrides Function EnviarAlStackerTodo() As String
        Dim Errs As String = ""
        ' Mode 0 moves all notes. Afterwards, every denomination with a non-zero device count is
        ' paid out in full, stopping at the first error.
        If SafePay_NoteTransfer(DumpMode.Modo0_Total) = False Then
            Errs = Traducs.Traduc(17506) '"No puedo traspasar el cambio al stacker"
        End If

        For Each CU As CashCount In SafePay_ContabilidadDispensable()
            If CU.Count = 0 Then Continue For

            Dim MX As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(CU.NominalValue)
            If MX IsNot Nothing Then
                '
                ' Invocamos el método lanzar aviso para que lo muestre el Visor de Cliente
                '
                Dim MXTemp As ClsDineroCajonAutomatico = MX.DameDuplicadoParaProceso(CU.Count)

                Dim ldm As New List(Of ClsDineroCajonAutomatico)
                ldm.Add(MXTemp)
                zLanzarAvisoCajon(String.Format(Traducs.Traduc(4134), MXTemp.TotalUds, MX.Descriptor))

                Errs = PagoDirectoDesglosado(ldm, OrigenTransaccion.UtilidadContabilidad)
                If Errs <> "" Then Exit For
            End If
        Next

        Return Errs
    End Function

    Public Overrides Function VaciarStacker() As String
        If SafePay_ReleaseFrontCassette() = True Then
            Return "" '"OK
        Else
            Return Traducs.Traduc(17507) '"Error vaciando el stacker"
        End If
    End Function

#End Region

#Region "Rutina BACK_OFFICE y Gestión de atascos"

    ''' <summary>
    ''' A modal form. The tuple returned is always empty text, no exit request and zero amounts.
    ''' </summary>
    Public Overrides Function BackOffice() As (TextoBackOffice As String, QuiereSalir As Boolean, ImporteMaxAdmision As Decimal, ImporteCambioMinimo As Decimal)
        Using fm As New FormBackOffice_SafePay
            fm.Mostrar(Me)
        End Using
        Return ("", False, 0D, 0D)
    End Function

    Public Overrides Sub GestionAtascos()
        Using fm As New FormGestionAtascos_SafePay
            fm.Mostrar(Me)
        End Using
    End Sub

#End Region

#Region "Cadenas de estado y error. (Se consultan con periodicidad)"
    ''' <summary>
    ''' Collection errors come from the same device status check as payment errors, whatever the
    ''' stage.
    ''' </summary>
    Public Overrides Function DameErrorCobro(ByVal tipo As EstadoProcesoCobro) As String
        Return DameErrorPago()
    End Function

    ''' <summary>
    ''' Empty when no error bit is set. Otherwise there is one message per line.
    ''' </summary>
    Public Overrides Function DameErrorPago() As String
        Dim iStatus As Integer = SafePay_Status() 'Nos da el estado global. Es muy estricto y nos genera errores especiales en el cajón. Consultamos la lista pura para justificarlo.
        Dim ListaMensajes As List(Of String) = SafePay_StatusErrors(iStatus)
        If ListaMensajes.Count = 0 Then Return ""
        Return String.Join(vbCrLf, ListaMensajes.ToArray)
    End Function

    ''' <summary>
    ''' The device message comes first, with a line break only when it is not empty.
    ''' </summary>
    Public Overrides Function DameAvisos() As String
        Dim rslt As String = SafePay_Message()
        If rslt <> "" Then
            rslt += vbCrLf
        End If
        Return rslt + MyBase.DameAvisos()
    End Function

#End Region

#Region "Rutinas privadas de operaciones concretas"


    ''' <summary>
    ''' Logging is stopped and, if enabled, restarted into a new file for each initialization, named
    ''' with the time to the second.
    ''' </summary>
    Private Function SafePay_InicializarDispositivo() As String
        SP.LoggingStop()
        If ActivarLog Then
            Dim s As String = String.Format("{0}\SafePayLog_{1}.txt",
                                            mLogDir,
                                            DateTime.Now.ToString("yyyyMMddHHmmss"))
            SP.LoggingStart(mLogLevel, s)
        End If

        Dim ir As Integer = SP.ProtocolSelect(String.Format("pro:arq;cha:tcp;addr:{0};port:{1}",
                                                            Servidor,
                                                            Puerto))
        If ir <> 0 Then
            Return "ERROR SP.ProtocolSelect:" & ir '"ERROR SafePay_ProtocolSelect"
        End If
        SP.ProtocolStart()

        ' Registration is retried up to 30 times, with a 200 ms pause after every failure (about 6
        ' s at most). DoEvents lets the Windows Forms message loop run, because this blocks the
        ' calling thread.
        Dim c As Integer = 0
        Do
            c += 1
            ir = SP.RegisterEventHandler(Me, 62)
            Application.DoEvents()
            If ir <> 0 Then
                System.Threading.Thread.Sleep(200)
            End If
        Loop While ((ir <> 0) And Not (c >= 30))
        If ir <> 0 Then
            Return "ERROR SP.RegisterEventHandler:" & ir '"ERROR SP.RegisterEventHandler"
        End If

        Return ""
    End Function
    ''' <summary>
    ''' Any non-OK result or exception is reported as False.
    ''' </summary>
    Private Function SafePay_AbrirDispositivo(Operador As String) As Boolean
        Dim ir As Integer
        Try
            If SP Is Nothing Then Return False
            Dim s1 As String = Now.ToString("yyyyMMddHHmmss") ' timestamp
            ir = SP.Open(Operador, Now.ToString("yyyyMMddHHmmss"))
            If ir = ResultCodes.STATUS_OK Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empty or unchanged values are ignored. The base property changes only when Open accepts the
    ''' new operator, so a refused operator keeps the previous one.
    ''' </summary>
    Public Overrides Property OperadorActivo() As String
        Get
            Return MyBase.OperadorActivo
        End Get
        Set(value As String)
            If value = "" Then Exit Property
            If value = mOperadorActivo Then Exit Property
            If SafePay_AbrirDispositivo(value) = True Then
                MyBase.OperadorActivo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Deposit mode and the operator are cleared even when SP is Nothing or Close throws.
    ''' </summary>
    Private Sub SafePay_CerrarDispositivo()
        Dim ir As Integer
        Try
            mModoAdmision = False
            mOperadorActivo = ""
            If SP Is Nothing Then Exit Sub
            ir = SP.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SafePay_CerrarProtocolo()
        Dim ir As Integer
        Try
            If SP IsNot Nothing Then
                SP.ProtocolStop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' mModoAdmision is set only on STATUS_OK, which switches RellenaContabilidad to deposit mode.
    ''' </summary>
    Private Function SafePay_DepositBegin() As Boolean
        Dim ir As Integer
        Try
            If SP Is Nothing Then Return False
            ir = SP.BeginDeposit(mCurrency)
            If ir = ResultCodes.STATUS_OK Then
                mModoAdmision = True
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Maps the POS origin to the code sent with deposits and dispenses. Unlisted origins fall back
    ''' to code 0.
    ''' </summary>
    Private Function TransaccionSafePayPorOrigen(Origen As OrigenTransaccion) As SafePayTransactionCode
        Select Case Origen
            Case OrigenTransaccion.Pago
                Return SafePayTransactionCode.TC0_NormalSale ' salida normal de real
            Case OrigenTransaccion.Cobro
                Return SafePayTransactionCode.TC0_NormalSale ' entrada normal de real
            Case OrigenTransaccion.CambioDelCobroEfectivo
                Return SafePayTransactionCode.TC0_NormalSale ' Entrada mejorable: Podría ser un abono cuando se provoca un cambio automático. Sin embargo hay gente que actua directamente sobre la interfaz con el l/p y
            ' hace "cambios de cola". Eso significaría que en la clase observamos una transacción de cobro, pero no del TipoCobro relacionado con un pago
            Case OrigenTransaccion.CambioDelCobroOtraFP
                Return SafePayTransactionCode.TC0_NormalSale ' Salida mejorable: en vez de SafePayTransactionCode.TC0_NormalSale, en qué caso puede ser que un cambio automático disminuya contabilidad?
            Case OrigenTransaccion.TransferenciaPago
                Return SafePayTransactionCode.TC2_Flotante ' cliente retira su entrada
            Case OrigenTransaccion.Abono
                Return SafePayTransactionCode.TC1_ReturnedItems ' Local / dispositivo aporta efectivo (la caja registradora se reduce y la gaveta de billetes aumenta en la misma cantidad dinero que recibe de la caja registradora)
            Case OrigenTransaccion.Cancelacion
                Return SafePayTransactionCode.TC4_Exchange ' retorno de entrada (con deducción de IVA)
            Case OrigenTransaccion.UtilidadContabilidad 'Salida de granel (no cambio) <-> En el caso de Int, no reporta nada y el usuario ha de actualizar la cantidad.
                Return SafePayTransactionCode.TC2_Flotante
            Case OrigenTransaccion.UtilidadCambio  'Salida de billetes de la hucha, entrada de contado. <-> En el caso de Int, no reporta nada y el usuario ha de actualizar la cantidad.
                Return SafePayTransactionCode.TC4_Exchange
            Case OrigenTransaccion.UtilidadPago  'Entrada de moneda en la hucha, salida de contado <->En el caso de Int, no reporta nada y el usuario ha de actualizar la cantidad
                Return SafePayTransactionCode.TC5_CashBack
            Case Else
                Return SafePayTransactionCode.TC0_NormalSale ' salida normal de real
        End Select
    End Function
    ''' <summary>
    ''' GetDeposit, which reports the amount with the transaction code, is skipped when cancelling.
    ''' EndDeposit is always sent. The Finally block clears deposit mode even if the API throws.
    ''' </summary>
    Private Function SafePay_DepositEnd(ByVal Origen As OrigenTransaccion, CancelarIntroducido As Boolean) As Boolean
        Dim ir As Integer
        Dim depositAmount As Integer
        Dim transactionCode As SafePayTransactionCode = TransaccionSafePayPorOrigen(Origen)

        Dim currency As String = mCurrency
        Dim depositCounts As New StringBuilder(5000)
        Dim depositInfo As New StringBuilder(5000)
        If SP Is Nothing Then Return False
        Try
            If CancelarIntroducido = False Then
                ir = SP.GetDeposit(depositAmount, transactionCode, depositCounts, depositInfo)
            End If
            ir = SP.EndDeposit()
        Catch ex As Exception
            Return False
        Finally
            mModoAdmision = False
        End Try
        Return False

    End Function
    ''' <summary>
    ''' Returns the running deposited amount in device units. It returns 0 with no device, on a
    ''' non-OK result or on an exception, so 0 also covers failure.
    ''' </summary>
    Private Function SafePay_DepositInfo() As Integer
        Dim ir As Integer
        Try
            If SP Is Nothing Then Return 0
            ' esta llamada puede hacerse en cualquier momento mientras que un depósito está activo
            ' parta obtener la cantidad total depositada hasta el momento
            Dim depositAmount As Integer
            Dim depositCounts As New StringBuilder(5000)
            Dim depositInfo As New StringBuilder(5000)
            ir = SP.Deposit(depositAmount, depositCounts, depositInfo)
            If ir = ResultCodes.STATUS_OK Then
                Return depositAmount
            End If
            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' One call fills both lists. The capability text is read but not used. SP must exist, because
    ''' an exception here propagates to the caller's Catch.
    ''' </summary>
    Private Sub SafePay_ListaDenominacionesPagablesCobrables(SB_Pagable As StringBuilder, SB_Cobrable As StringBuilder)
        Dim Capacidades As New StringBuilder(500)
        SP.GetCurrencyUnitInfo(Capacidades, SB_Pagable, SB_Cobrable)
    End Sub

    Private Function SafePay_ContabilidadDispensable() As List(Of CashCount)
        Dim rslt As New List(Of CashCount)

        ' esta llamada no debería funcionar durante el depósito, pero sí una vez el depósito ha finalizado
        ' con la llave correspondiente en posición Abierto...
        '
        ' Atención, este método lista los efectivos TOTALES introducidos en el aparato (almacén+stacker)
        ' Por ahora interpretamos que, durante todo el proceso de cobro, aportan una cantidad dispensable real positiva.
        Dim InventoryList As New System.Text.StringBuilder(50000)
        Dim ir As Integer = SP.GetCashCount(Nothing,
                                            InventoryList)
        ' A result of 0 means success. Any other result returns an empty list, which callers
        ' cannot tell apart from an empty machine.
        If ir = 0 Then
            ' ',' and ';' split alike, so the coin/note grouping of the reply is lost, and every
            ' entry is typed as Bill. For example, "10:5,20:3;500:2" gives three pairs.
            Dim linesList() As String = InventoryList.ToString.Split(New Char() {","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            For iDen As Integer = 0 To linesList.Length - 1
                Dim parts() As String = linesList(iDen).Split(New Char() {":"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim C As New CashCount(CashCountType.Bill,
                                       CInt(parts(0)),
                                       CInt(parts(1)))
                rslt.Add(C)
            Next
        End If
        Return rslt
    End Function

    ''' <summary>
    ''' Every entry is zeroed first, so a denomination missing from the reply ends with zero units.
    ''' Counts are assigned, not added, and only to TotalUds and the store, so the stacker stays
    ''' zero.
    ''' </summary>
    Private Sub SafePay_ContabilidadDispensable(ByVal Lista As List(Of ClsDineroCajonAutomatico))
        For Each X As ClsDineroCajonAutomatico In Lista
            X.TotalUds = 0
            X.TotalAlmacenUds = 0
            X.TotalStackerUds = 0
        Next

        Dim sb As New System.Text.StringBuilder(50000)
        Dim ir As Integer = SP.GetCashCount(Nothing, sb)
        If ir = 0 Then
            Dim parejas() As String = sb.ToString.Split(New Char() {","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            For iP As Integer = 0 To parejas.Length - 1
                Dim parts() As String = parejas(iP).Split(New Char() {":"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim valor As Integer = CInt(parts(0))
                Dim value As Integer = CInt(parts(1))
                For Each Mx As ClsDineroCajonAutomatico In Lista
                    If Mx.ValorInteger = valor Then
                        Mx.TotalUds = value
                        Mx.TotalAlmacenUds = value
                        Exit For
                    End If
                Next
            Next
        End If
    End Sub

    Private Function SafePay_ContabilidadTotal() As List(Of CashCount)
        Dim rslt As New List(Of CashCount)

        ' esta llamada no debería funcionar durante el depósito, pero sí una vez el depósito ha finalizado
        ' con la llave correspondiente en posición Abierto...
        '
        ' Atención, este método lista los efectivos TOTALES introducidos en el aparato (almacén+stacker)
        ' Por ahora interpretamos que, durante todo el proceso de cobro, aportan una cantidad dispensable real positiva.
        Dim InventoryList As New System.Text.StringBuilder(50000)
        Dim ir As Integer = SP.GetInventoryList(InventoryList)
        If ir = 0 Then
            Dim LineasList() As String = InventoryList.ToString.Split(New String() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            For iDen As Integer = 0 To LineasList.Length - 1
                ' The same line layout as SafePay_ContabilidadDesglosada, except that all lines
                ' are merged without separating store and stacker.
                Dim PartesLinea() As String = LineasList(iDen).ToString.Split(New Char() {":"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim NumP As Integer = 0
                For Each s As String In PartesLinea
                    NumP += 1
                    If NumP >= 3 Then
                        Dim PartesDatoMx() As String = s.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                        Dim C As New CashCount(CashCountType.Bill,
                                       CInt(PartesDatoMx(0)),
                                       CInt(PartesDatoMx(1)))
                        rslt.Add(C)
                    End If
                Next
            Next
        End If
        Return rslt
    End Function

    Private Function SafePay_ContabilidadAdmitida() As List(Of CashCount)
        Dim Lista As New List(Of CashCount)
        Dim depositAmount As Integer
        Dim depositCounts As New StringBuilder(5000)
        Dim depositInfo As New StringBuilder(5000)
        Dim ir As Integer = SP.Deposit(depositAmount, depositCounts, depositInfo)
        If ir = 0 Then
            Dim parejas() As String = depositCounts.ToString.Split(New Char() {","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            For iP As Integer = 0 To parejas.Length - 1
                Dim parts() As String = parejas(iP).Split(New Char() {":"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim C As New CashCount(CashCountType.Bill,
                                       CInt(parts(0)),
                                       CInt(parts(1)))
                Lista.Add(C)
            Next
        End If
        Return Lista
    End Function

    Private Sub SafePay_ContabilidadDesglosada(ByVal ListaAlmacen As List(Of CashCount), ByVal ListaStacker As List(Of CashCount))
        Dim PuedeDispensarPorFrontal As Boolean = SafePay_Status_CassetteFrontalOK(SafePay_Status())

        '
        ' La desactivación del stacker durante el desglose ya lo gestiona el ClsConjuntoDinero, y además de manera distinta
        '

        Dim InventoryList As New System.Text.StringBuilder(50000)
        Dim ir As Integer = SP.GetInventoryList(InventoryList)
        If ir = 0 Then
            Dim LineasList() As String = InventoryList.ToString.Split(New String() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            For iDen As Integer = 0 To LineasList.Length - 1
                Dim Linea As String = LineasList(iDen)
                ' Lines tagged "A:" are dropped while the front cassette is not present and
                ' latched (bit 6). Otherwise they fall through to the stacker list.
                If PuedeDispensarPorFrontal = False AndAlso Linea.StartsWith("A:") Then Continue For

                Dim Lista As List(Of CashCount)
                ' Only lines starting with "S:" count as store. Every other tag is treated as
                ' stacker.
                If Linea.StartsWith("S:") Then Lista = ListaAlmacen Else Lista = ListaStacker

                ' The first two ':' fields of a line are skipped. Each later field is
                ' "value,count", so "S:x:500,4:1000,2" gives (500,4) and (1000,2).
                Dim parts() As String = Linea.ToString.Split(New Char() {":"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim NumP As Integer = 0
                For Each s As String In parts
                    NumP += 1
                    If NumP >= 3 Then
                        Dim PartesDatoMx() As String = s.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                        Dim C As New CashCount(CashCountType.Bill,
                                               CInt(PartesDatoMx(0)),
                                               CInt(PartesDatoMx(1)))
                        Lista.Add(C)
                    End If
                Next
            Next
        End If
    End Sub


    Private Sub SafePay_Dispense(ByVal CantidadEntera As Integer, Origen As OrigenTransaccion)
        Dim requestedAmount As Integer = CantidadEntera
        Dim transactionCode As SafePayTransactionCode = TransaccionSafePayPorOrigen(Origen)
        Dim currency As New StringBuilder(mCurrency)
        Dim returnAmount As Integer = CantidadEntera
        ' algunos dispositivos del grupo SafePay no soportan dispensar cambio al cliente
        ' (por defecto en billetes de 5 €)
        Dim SoportaCambio As Boolean = False
        ' The simulation gates the real dispense. With no denominations given, the device chooses
        ' the split. A non-zero result for a non-zero amount raises an exception to the caller.
        Dim ir As Integer = SP.SimulateDispense(returnAmount,
                                                Nothing,
                                                currency)
        If (ir = 0) Then
            ir = SP.Dispense(requestedAmount,
                             transactionCode,
                             Nothing, ' no se informan monedas
                             currency)
        End If
        If ir <> 0 AndAlso CantidadEntera <> 0 Then
            Throw New Exception("ERROR SP.Dispense:" & ir)
        End If

    End Sub
    ''' <summary>
    ''' Builds "coins;notes" from value:count pairs. For example, two coins of 200 and one note of
    ''' 500 give "200:2;500:1", and notes alone give ";500:1". Anything not flagged EsMoneda goes to
    ''' the notes part.
    ''' </summary>
    Private Sub SafePay_DispensePorDenominacion(ByVal Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion)
        Dim returnAmount As Integer = 0

        Dim transactionCode As SafePayTransactionCode = TransaccionSafePayPorOrigen(Origen)
        Dim SoloMonedas As String = ""
        Dim SoloBilletes As String = ""
        Dim currency As New StringBuilder(mCurrency)

        Dim DineroEntregado As Decimal = Decimal.Zero

        For Each dm As ClsDineroCajonAutomatico In Mx
            DineroEntregado += dm.ValorDecimal
            Dim pair As String = CStr(dm.ValorInteger) & ":" & CStr(dm.TotalUds)
            If dm.EsMoneda Then
                If SoloMonedas <> "" Then SoloMonedas += ","
                SoloMonedas += pair
            Else
                If SoloBilletes <> "" Then SoloBilletes += ","
                SoloBilletes += pair
            End If
        Next
        If SoloBilletes <> "" Then
            SoloMonedas = SoloMonedas & ";" & SoloBilletes
        End If

        Dim sbDispensar As New StringBuilder(SoloMonedas)

        ' algunos dispositivos del grupo SafePay no soportan dispensar cambio al cliente
        ' (por defecto en billetes de 5 €)
        Dim SoportaCambio As Boolean = False
        ' The amount passed is 0, so the payout is defined by the per-denomination string. The
        ' real dispense runs only when the simulation returns 0.
        Dim ir As Integer = SP.SimulateDispense(returnAmount,
                                                sbDispensar,
                                                currency)
        If (ir = 0) Then
            Dim sbDispensarFinal As New StringBuilder(SoloMonedas)
            ir = SP.Dispense(returnAmount,
                             transactionCode,
                             sbDispensarFinal,
                             currency)
        End If
        If ir <> 0 Then
            Throw New Exception("ERROR SP.Dispense:" & ir)
        End If

    End Sub
    Public Function SafePay_ReleaseFrontCassette() As Boolean
        Dim ir As Integer = SP.ReleaseCassette(0) ' vacía el cassette frontal
        If ir = ResultCodes.STATUS_OK Then
            ' el cassette 0 ha sido soltado
            Return True
        Else
            Return False ' error soltando el cassette
        End If
    End Function
    Public Function SafePay_ReleaseRearCassette() As Boolean
        Dim ir As Integer = SP.ReleaseCassette(1) ' vacía el cassette trasero
        If ir = ResultCodes.STATUS_OK Then
            ' el cassette 1 ha sido soltado
            Return True
        Else
            Return False ' error soltando el cassette
        End If
    End Function
    Public Function SafePay_OpenCover() As Boolean
        ' Atención al abrir el cassette trasero, por defecto se para el transporte de monedas
        ' Como mecanismo de recuperación de bloqueos se puede llamar a NoteTransfer, la cual
        ' lanza un evento de estado EVENT_COIN_TRANSFER_RUNNING_MSG
        Dim ir As Integer = SP.OpenCover(1) ' con el parámetro a 1 se abre el cassette trasero
        If ir = ResultCodes.STATUS_OK Then
            Return True
        Else
            Return False ' error abriendo el cassette trasero
        End If
    End Function
    Public Function SafePay_NoteTransfer(ByVal Modo As DumpMode) As Boolean
        Dim ir As Integer = SP.NoteTransfer(Modo)
        If ir = ResultCodes.STATUS_OK Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function SafePay_Status() As Integer
        Dim status As Integer
        Dim ir As Integer = SP.Status(status)
        ' A failed status read returns 0, which looks like every bit being clear.
        ' SafePay_StatusErrors then restarts the device and reports the front cassette as missing.
        If ir <> ResultCodes.STATUS_OK Then
            Return 0 '"error obteniendo el estado"
        End If
        Return status
    End Function
    ''' <summary>
    ''' Bits 16 to 31 are the error bits. Each set bit adds the text at the same index of
    ''' mSafePayStatusMsg, so an empty entry adds an empty line.
    ''' </summary>
    Private Function SafePay_StatusErrors(ByVal status As Integer) As List(Of String)
        Dim Rslt As New List(Of String)
        ' Análisis de los datos compuestos de estado
        For bitpos As Integer = 16 To 31
            If _Peek(status, bitpos) Then
                Rslt.Add(mSafePayStatusMsg(bitpos))
            End If
        Next
        ' Bit 0 clear means SafePay is not open, so reading the errors restarts the device as a
        ' side effect of polling. The message is added only when Reiniciar returns text, which
        ' happens only when the protocol could not be started again.
        If _Peek(status, 0) = False Then
            If Reiniciar() <> "" Then Rslt.Add(Traducs.Traduc(17683)) '"El cajón necesita señal de operación o reset. La llamada a Open() ha fallado"
        End If
        If _Peek(status, 6) = False Then Rslt.Add(Traducs.Traduc(17684)) '"El cassette frontal necesita ser reinsertado"
        Return Rslt
    End Function

#Region "Método de detección que el cajón está con el cassette 'operativo' [necesario] para efectuar cambios manuales"
    Public Function SafePay_Status_CassetteFrontalOK(ByVal status As Integer) As Boolean
        Return _Peek(status, 6)
    End Function

    Public Function SafePay_Status_CassetteTraseroOK(ByVal status As Integer) As Boolean
        Return _Peek(status, 7)
    End Function

#End Region
    ''' <summary>
    ''' Reopens with the current operator. UserLogOff closes the device and clears that operator.
    ''' </summary>
    Public Sub UserLogin()
        SafePay_AbrirDispositivo(mOperadorActivo)
    End Sub
    Public Sub UserLogOff()
        SafePay_CerrarDispositivo()
    End Sub
    Private Function SafePay_Message() As String
        Dim message As New StringBuilder(5000)
        Dim ir As Integer = SP.Message(message)
        If ir = ResultCodes.STATUS_OK Then
            Return message.ToString
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Tests one bit of a status word. For example, status 65 (64 + 1) gives True for bit 6 and for
    ''' bit 0, and False for bit 1.
    ''' </summary>
    Private Function _Peek(ByVal Valor As Integer, ByVal bit As Integer) As Boolean
        Dim mask As Integer = 1 << bit
        If (Valor And mask) <> 0 Then Return True
        Return False
    End Function

#End Region

#Region "Interface SafePay_Interface"
    ' *
    ' * Method that is called by the SafePay API when a new event has been received
    ' * from the machine. This can be messages updating the amount in the currently
    ' * started deposit or new status of the device.
    ' * 
    ' * @param event the event received from the machine.
    ' 
    Dim mLastDepositAmount As Integer
    Private ReadOnly mColaImportes As New Queue(Of Integer)
    ''' <summary>
    ''' This is called from the SafePay API with the running deposit amount in device units. Raising
    ''' the event on a new thread means the API callback does not wait for the handlers.
    ''' </summary>
    Public Sub handleDepositAmount(ByVal amount As Integer) Implements SafePayListener.handleDepositAmount
        ' esta rutina se invoca cuando existen billetes "unfixed", o sea, dinero recibido que aún no ha sido llevado al almacén
        Try
            mLastDepositAmount = amount
            SyncLock mColaImportes
                mColaImportes.Enqueue(amount)
            End SyncLock
            Dim T As New Thread(AddressOf handleDepositAmountThread)
            T.Start()
        Catch ex As Exception
            Dim Errs As String = ex.Message
        End Try
    End Sub
    Private Sub handleDepositAmountThread()
        ' esta rutina se invoca cuando existen billetes "unfixed", o sea, dinero recibido que aún no ha sido llevado al almacén
        ' los importes se toman en orden de la cola mColaImportes

        Try
            ' For example, with DivisorDecimales 100 an amount of 1250 is reported as 12.50.
            SyncLock mColaImportes
                zLanzarHayEntradaDinero(mColaImportes.Dequeue() / DivisorDecimales)
            End SyncLock
        Catch ex As Exception

        End Try

    End Sub
    ' *
    ' * Method that is called by the SafePay API when a new event has been received
    ' * from the machine. This can be messages updating the result code of the 
    ' * asynchronous call to the dispense method or a notification that a new cash unit
    ' * has been inserted in the machine or has been removed.
    ' * 
    ' * @param event the event received from the machine.
    ' 
    Public Sub handleDeviceStatus(ByVal status As Integer) Implements SafePayListener.handleDeviceStatus
    End Sub
    ' *
    ' * Method that is called by the SafePay API when a new event has been received
    ' * from the machine. This can be messages updating the amount dispensed so far
    ' * while a dispense is ongoing.
    ' * 
    ' * @param event the event received from the machine.
    ' 
    Public Sub handleDispenseAmount(ByVal amount As Integer) Implements SafePayListener.handleDispenseAmount
    End Sub


    ' *
    ' * Method that is called by the SafePay API when a new event has been received
    ' * from the machine. This event is called as a result of calling the 
    ' * getInventoryList method from the SafePay API and the list of all the 
    ' * denominations that can be dispensed with cash counts for each denomination is 
    ' * passed as a parameter of this method.
    ' * 
    ' * @param event the event received from the machine.
    ' 
    Public Sub handleInventoryList(ByVal list As String) Implements SafePayListener.handleInventoryList
    End Sub
    ' *
    ' * Method that is called by the SafePay API when a new event has been received
    ' * from the machine. This can be error messages, typically printer failure, cash
    ' * register failure or unable to connect to the Int/CP Server.
    ' * 
    ' * @param event the event received from the machine.
    ' 
    Public Sub handleUrgentMessage(ByVal msg As String) Implements SafePayListener.handleUrgentMessage
    End Sub
#End Region

#Region "Rutinas IDisposable y de liberación de recursos"
    ''' <summary>
    ''' The device is closed before the protocol is stopped. After SP is dropped, calls that use SP
    ''' without a Nothing check will throw.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        SafePay_CerrarDispositivo()
        SafePay_CerrarProtocolo()
        SP = Nothing
    End Sub
#End Region

#Region "Enumeraciones y nombres de tipos de dato no elementales o cadenas según SafePay"

    ''' <summary>
    ''' Values passed to NoteTransfer. EnviarAlStacker uses 1 and EnviarAlStackerTodo uses 0.
    ''' </summary>
    Public Enum DumpMode As Short
        Modo0_Total = 0
        Modo1_BaseLevel = 1
        Modo2_WorkLevel = 2
        Modo3 = 3
        Modo9 = 9
    End Enum

    ''' <summary>
    ''' Byte codes sent with deposits and dispenses. TransaccionSafePayPorOrigen chooses them.
    ''' </summary>
    Public Enum SafePayTransactionCode As Byte
        TC0_NormalSale = 0	                        'entrada/salida normal de real, es decir, el usuario introduce un billete, pasa a retención, el depósito pasa a firme. Bien, cajón etc
        'En el caso de los cobros, se habrá establecido un depósito, previa llamada a StartDeposit(). En el momento de hacer end deposit, hemos de informar del importe
        TC1_ReturnedItems = 1	'local / dispositivo aporta efectivo ( caja registradora se reduce y gaveta de billetes aumenta en la misma cantidad de dinero que aporta la caja registradora)
        TC2_Flotante = 2			'cliente retira su efectivo
        TC3_Bank = 3
        TC4_Exchange = 4			'(salida)retorno de entrada (con deducción de IVA)
        TC5_CashBack = 5			'(entrada)retorno de entrada (con deducción de IVA)		<-  <-   En el caso de Int, no reporta nada y el usuario ha de actualizar la cantidad
        TC6 = 6
        TC7 = 7
        TC8 = 8
        TC9 = 9
    End Enum

#End Region

End Class
