' Drives an automatic cash device through a BrariZoV2.ElneNor instance held in CK, fitting it to
' the HAL_CajonAutomatico base. The constructor reads connection settings from the configuration
' row, connects and starts the device, then builds the denomination set from the device's own
' country denominations and pushes limits and inhibit states back to it. Payments, collections and
' emptying start a device command and then busy-wait with Application.DoEvents. Some wait while
' CK.State stays in a given state, others until the Disabled handler raises mEventoDisabled.
' Afterwards FinalizarOperacionCK discards the last operation when that event reported an error,
' and the accounting is re-read from comma-separated level lists.
Imports System.Threading

Public Class HAL_CashKeeperV2
    Inherits HAL_CajonAutomatico
    Protected WithEvents CK As BrariZoV2.ElneNor

    ''' <summary>
    ''' Values compared against CK.State. Note that CK_ENABLED_VALIDATING is 7, not the next number
    ''' after CK_ERROR.
    ''' </summary>
    Const CK_CLOSED As Byte = 0
    Const CK_IDLE As Byte = 1
    Const CK_ENABLED As Byte = 2
    Const CK_ENABLED_VALIDATING As Byte = 7
    Const CK_PAYING As Byte = 3
    Const CK_FLOATING As Byte = 4
    Const CK_EMPTYING As Byte = 5
    Const CK_ERROR As Byte = 6


    Const SHOW_INI As Byte = 0
    Const SHOW_MAX As Byte = 1
    Const SHOW_INH As Byte = 2
    Const SHOW_PAY As Byte = 3

    Const PROC_OK As Byte = &H10
    Const PROC_NG As Byte = &H20

    Dim CK2_IP As String = "127.0.0.1"
    Dim CK2_Port1 As Integer = 8001
    Dim CK2_Port2 As Integer = 8002
    ''' <summary>
    ''' Multiplier from a decimal amount to the integer sent to Totalize when a collection starts.
    ''' For example, 12.35 becomes 1235.
    ''' </summary>
    Dim DecimalToInt As Decimal = 100

    ''' <summary>
    ''' Cleared before an operation that waits for the Disabled event and set by CK_Disabled. The
    ''' wait loops spin until it turns True.
    ''' </summary>
    Dim mEventoDisabled As Boolean
    Dim UltimaOperationFinalizada As Byte
    ''' <summary>
    ''' Holds the error code of the most recent Disabled event. It is not cleared between
    ''' operations, so FinalizarOperacionCK acts on the last reported value.
    ''' </summary>
    Dim UltimoErrorCode As Integer
    Dim UltimoErrorDescription As String = ""
    Dim MainCountryCode As String = Nothing
    ''' <summary>
    ''' Comma-joined list of every coin and bill value, built in InicializarConjuntoMonedas and
    ''' passed to GetCurrentLevel so levels come back in the same order.
    ''' </summary>
    Dim sListaDenom As String = ""
    ''' <summary>
    ''' Set when a coin of integer value 1 is listed. QuebrantoDelPago then reports no rounding
    ''' loss.
    ''' </summary>
    Dim GestionaCentimos As Boolean
    ''' <summary>
    ''' Value read at the end of a collection. TotalDineroCajon compares it with mEventoTotalEntrado
    ''' to decide whether the device must be queried again.
    ''' </summary>
    Dim ValorFinalizacionDecimal As Decimal
    ''' <summary>
    ''' Guards EntradaDineroFinalizar against running twice. Only EntradaDineroIniciar clears it.
    ''' </summary>
    Dim FinalizandoOperacion As Boolean
    Dim mUltimoTotalDineroInicioCobro As Decimal

    Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow)
        MyBase.New(nDecimales, drCajonAutomatico)
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.MantenerEnAlmacen
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4229))
        Try
            ' Any missing column or failed conversion here, or failure creating CK, ends
            ' construction with ErrorCreacionDispositivo set and CK possibly still Nothing.
            CK2_IP = drCajonAutomatico("CK2_IP")
            CK2_Port1 = drCajonAutomatico("CK2_Port1")
            CK2_Port2 = drCajonAutomatico("CK2_Port2")
            CK = New BrariZoV2.ElneNor
        Catch ex As Exception
            FormEspera.Ocultar()
            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(4230) & " " & ex.Message
            Exit Sub
        End Try
        If CK2_IP Is Nothing OrElse CK2_IP.Trim = "" OrElse CK2_Port1 = 0 OrElse CK2_Port2 = 0 Then
            FormEspera.Ocultar()
            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(4231)
            Exit Sub
        End If
        Try
            ' Habilitar returns "" on success. Its message becomes the creation error, and the
            ' denomination set is built only if the device ended up active.
            ErrorCreacionDispositivo = Habilitar(True)
            CK.SetLanguage(BrariZoV2.Idiomas.Esp)
            If mActivo Then
                InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                ConfiguraConjuntoMonedasEnHardware()
            End If
        Catch ex As Exception
            mActivo = False
            ' Clearing CK makes every later method take its "no device" path.
            CK = Nothing
            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(4232) & " " & ex.Message
        End Try
        FormEspera.Ocultar()
    End Sub

    Public Overrides Function Habilitar(ByVal b As Boolean) As String

        ' Without a device the base is only told to disable, and no error text is returned.
        If CK Is Nothing Then
            MyBase.Habilitar(False)
            Return ""
        End If
        ' Requests that match the current state are ignored, so repeated enable or disable calls
        ' do not reconnect or terminate again.
        If b = mActivo Then Return ""
        MyBase.Habilitar(b)
        Try
            If b Then
                Contabilidad_DebeActualizarse = True
                ' If Connect returns False, the base is switched back off so mActivo does not
                ' claim an active device.
                If Not CK.Connect(CK2_IP, CK2_Port1, CK2_Port2, BrariZoV2.ConnTypes.HostMachine, 100001) Then
                    ErrorCreacionDispositivo = Traducs.Traducs.Traduc(4233)
                    MyBase.Habilitar(False)
                    Return ErrorCreacionDispositivo
                Else
                    ' StartUp runs only when the device reports CK_CLOSED. An already running
                    ' device is reused after reconnecting.
                    If CK.State = CK_CLOSED Then
                        Dim ndevice As Integer = _GetDevice()
                        If ndevice < 0 Then
                            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(15980)
                            MyBase.Habilitar(False)
                            Return ErrorCreacionDispositivo
                        End If
                        If Not CK.StartUp(0, ndevice) Then
                            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(4234)
                            MyBase.Habilitar(False)
                            Return ErrorCreacionDispositivo
                        End If
                    End If
                End If
            Else
                CK.Terminate()
            End If
        Catch ex As Exception
            MyBase.Habilitar(False)
            Return ex.Message
        End Try
        Return ""
    End Function
    ''' <summary>
    ''' Picks the first entry of the comma-separated device list from GetDevices. For example, "3,5"
    ''' yields 3. Returns -1 when the call fails or the list is empty.
    ''' </summary>
    Private Function _GetDevice() As Integer
        Dim idevice As String = Nothing
        If Not CK.GetDevices(idevice) Then
            Return -1
        End If
        If idevice Is Nothing OrElse idevice = "" Then
            Return -1
        End If
        Dim slist() As String = idevice.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        If slist Is Nothing OrElse slist.GetUpperBound(0) < 0 Then
            Return -1
        End If
        Return slist(0)
    End Function
    ''' <summary>
    ''' Returns True straight away when the last Disabled event carried no error. Otherwise it asks
    ''' the device to discard that operation and returns the device's answer.
    ''' </summary>
    Private Function FinalizarOperacionCK() As Boolean
        If UltimoErrorCode = 0 Then Return True
        Return CK.DiscardOperation(UltimaOperationFinalizada)
    End Function

    Public Overrides Function Reiniciar() As String
        If CK Is Nothing Then Return ""
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4235))
        Try
            CK.Reset()
            ' A failed discard is not reported; this method returns "" unless an exception is thrown.
            FinalizarOperacionCK()
        Catch ex As Exception
            FormEspera.Ocultar()
            Return ex.Message
        End Try
        FormEspera.Ocultar()
        Return ""
    End Function

    Public Overrides Function ProcesoLimpieza() As String
        Dim ret As String = ""
        If CK Is Nothing Then Return Traducs.Traducs.Traduc(4236)
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4237))
        ' zDameCadenaError yields "" when the device error code is not positive, so such a failure
        ' returns an empty message.
        If Not CK.CleanBulk(True) Then ret = zDameCadenaError(Traducs.Traducs.Traduc(4238))
        FormEspera.Ocultar()
        Return ret
    End Function

    ''' <summary>
    ''' Always reports success, without touching the device.
    ''' </summary>
    Public Overrides Function ProcesoLimpiezaEnCobro() As Boolean
        Return True
    End Function

    Public Overrides Sub InicializarConjuntoMonedas(ByVal drCajonAutomatico As System.Data.DataRow, ByVal DrMonedas() As System.Data.DataRow)
        Dim cCountry As String = Nothing
        ' The main country code selects which denomination lists are read. An empty or missing
        ' code leaves the set unbuilt and skips the base initialisation.
        CK.GetCountryCodes(MainCountryCode, cCountry)
        If MainCountryCode Is Nothing Then Exit Sub
        If MainCountryCode = "" Then Exit Sub
        Dim CoinList As String = Nothing
        Dim BillList As String = Nothing
        CK.GetCCDenominations(MainCountryCode, CoinList, BillList)
        Dim slist() As String
        Dim i As Integer
        Dim iValor As Integer
        ' Both coin and bill lists must be present, otherwise nothing is added.
        If CoinList Is Nothing OrElse CoinList = "" OrElse BillList Is Nothing OrElse BillList = "" Then Exit Sub
        slist = CoinList.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        For i = 0 To slist.Length - 1
            ' Each entry is an integer amount in the device's units, added with AddInteger and
            ' marked as both payable and collectable.
            iValor = slist(i)
            If iValor = 1 Then GestionaCentimos = True
            With ConjuntoDinero.AddInteger(iValor)
                .EsMoneda = True
                .Pagable = True
                .Cobrable = True
            End With
            If sListaDenom = "" Then
                sListaDenom = iValor.ToString
            Else
                sListaDenom &= "," & iValor.ToString
            End If
        Next
        slist = BillList.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        For i = 0 To slist.Length - 1
            iValor = slist(i)
            With ConjuntoDinero.AddInteger(iValor)
                .EsBillete = True
                .Pagable = True
                .Cobrable = True
            End With
            If sListaDenom = "" Then
                sListaDenom = iValor.ToString
            Else
                sListaDenom &= "," & iValor.ToString
            End If
        Next
        ' The base initialisation runs only after all device denominations are in ConjuntoDinero.
        ' A first reading of levels then follows.
        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
        RellenaContabilidad(False)
    End Sub

    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()
        ' Sends each denomination's alarm level and inhibit state to the device before the base
        ' configuration runs.
        For Each M As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
            zInfoDineroToCashKeeper(M)
        Next
        Call MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub

    Public Overrides Function TotalDineroCajon(Optional ByVal TC As TipoCalculo = TipoCalculo.Seguro) As Decimal
        Dim R As Decimal
        Select Case TC
            Case TipoCalculo.Seguro
                RellenaContabilidad()
                R = ConjuntoDinero.TotalDinero
            ' Remembers the total at collection start so FinalCobro can avoid a second device
            ' query.
            Case TipoCalculo.InicioCobro
                RellenaContabilidad()
                R = ConjuntoDinero.TotalDinero
                mUltimoTotalDineroInicioCobro = R
            Case TipoCalculo.FinalCobro
                ' The two values are equal when EntradaDineroFinalizar completed its Totalize. The
                ' total is then computed instead of read. For example, 200.00 at start plus 15.50
                ' entered gives 215.50. A failed Totalize sets ValorFinalizacionDecimal to 0,
                ' which usually forces a fresh reading.
                If ValorFinalizacionDecimal = mEventoTotalEntrado Then
                    R = mUltimoTotalDineroInicioCobro + mEventoTotalEntrado
                Else
                    RellenaContabilidad()
                    R = ConjuntoDinero.TotalDinero
                End If
        End Select
        Return R
    End Function

    Public Overrides Sub RellenaContabilidad(Optional ByVal SoloDesgloseAlmacen As Boolean = False)
        If Not mActivo Then Exit Sub
        ' Levels are read only after an operation has set Contabilidad_DebeActualizarse. The flag
        ' is not cleared in this method.
        If Contabilidad_DebeActualizarse = False Then Exit Sub
        'en el stacker
        Dim ListaUDS As String = Nothing
        CK.GetCurrentLevel(sListaDenom, ListaUDS)
        ' Values from GetCurrentLevel are written to TotalAlmacenUds, because the third argument
        ' is True.
        zActualizaDenom(sListaDenom, ListaUDS, True)
        'en el almacen
        Dim Dispositivo As String = Nothing
        Dim ListaDenom As String = Nothing
        ListaUDS = Nothing
        CK.GetCashBoxLevel(Dispositivo, ListaDenom, ListaUDS)
        ' Values from GetCashBoxLevel are written to TotalStackerUds.
        zActualizaDenom(ListaDenom, ListaUDS, False)
    End Sub

    ''' <summary>
    ''' Treats ListaDenom and ListaUds as parallel comma lists. For example, "5,10,200" with "3,0,7"
    ''' gives 3 units of value 5 and 7 units of value 200. Values not in ConjuntoDinero are ignored,
    ''' and a Nothing list leaves all counts untouched.
    ''' </summary>
    Private Sub zActualizaDenom(ByVal ListaDenom As String, ByVal ListaUds As String, ByVal EsAlmacen As Boolean)
        If ListaDenom Is Nothing Then Exit Sub
        If ListaUds Is Nothing Then Exit Sub
        Dim slistaD() As String = ListaDenom.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        Dim slistaU() As String = ListaUds.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        ' The selected column is zeroed first, so a denomination missing from the device list ends
        ' with 0 units instead of a stale count.
        For Each M As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
            If EsAlmacen Then
                M.TotalAlmacenUds = 0
            Else
                M.TotalStackerUds = 0
            End If
            M.TotalUds = M.TotalAlmacenUds + M.TotalStackerUds
        Next
        For i As Integer = 0 To slistaD.GetUpperBound(0)
            Dim iValor As Integer = slistaD(i)
            Dim iuds As Integer = slistaU(i)
            For Each M As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
                If M.ValorInteger = iValor Then
                    If EsAlmacen Then
                        M.TotalAlmacenUds = iuds
                    Else
                        M.TotalStackerUds = iuds
                    End If
                    ' TotalUds is always kept as the sum of both columns after each update.
                    M.TotalUds = M.TotalAlmacenUds + M.TotalStackerUds
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Does nothing. TotalDineroEntrado reads the amount from the device on each call instead.
    ''' </summary>
    Protected Overrides Sub RellenaDineroEntrado()
    End Sub

    Public Overrides Function TotalDineroEntrado() As Decimal
        If mActivo = False OrElse CK Is Nothing Then Return 0
        Return ConjuntoDinero.IntegerToDecimal(CK_ValueIn())
    End Function

    Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, ByVal Origen As OrigenTransaccion) As String
        Dim RetMsg As String = ""
        ' Change added is always reported as 0. Inactive or missing devices return "" without
        ' paying.
        CambiosAnyadidos = 0
        If Not mActivo OrElse CK Is Nothing Then Return ""
        Try
            Dim iCantidad As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)
            If Not CK.Pay(iCantidad, False) Then
                RetMsg = zDameCadenaError(Traducs.Traducs.Traduc(4239))
            End If
            If RetMsg = "" Then
                FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4240))
                ' Polls every 50 ms until the device leaves CK_PAYING, keeping the UI responsive
                ' through DoEvents.
                While CK.State = CK_PAYING
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
                FormEspera.Ocultar()
            End If
            ' A failed discard replaces any earlier message with the discard error.
            If Not FinalizarOperacionCK() Then
                RetMsg = zDameCadenaError(Traducs.Traducs.Traduc(4241))
            End If
        Catch ex As Exception
            Return ex.Message
        End Try
        Contabilidad_DebeActualizarse = True
        Return RetMsg
    End Function
    Public Overrides Function PagoDirectoDesglosado(ByVal Mx As System.Collections.Generic.List(Of ClsDineroCajonAutomatico), ByVal Origen As OrigenTransaccion) As String
        Dim ret As String = ""
        Dim StrValor As String = ""
        Dim strUds As String = ""
        If Not mActivo OrElse CK Is Nothing Then Return ""
        For Each M As ClsDineroCajonAutomatico In Mx
            ' Only denominations with units are sent, as two parallel comma lists of value and
            ' count.
            If M.TotalUds > 0 Then
                If StrValor <> "" Then StrValor &= ","
                StrValor &= M.ValorInteger
                If strUds <> "" Then strUds &= ","
                strUds &= M.TotalUds
            End If
        Next
        If Not CK.PaySpecific(StrValor, strUds, False) Then
            ret = zDameCadenaError(Traducs.Traducs.Traduc(4242))
        End If
        If ret = "" Then
            FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4240))
            While CK.State = CK_PAYING
                Application.DoEvents()
                Thread.Sleep(50)
            End While
            FormEspera.Ocultar()
        End If
        If Not FinalizarOperacionCK() Then
            ret = zDameCadenaError(Traducs.Traducs.Traduc(4241))
        End If
        Contabilidad_DebeActualizarse = True
        Return ret
    End Function

    ''' <summary>
    ''' Reports the amount lost when the drawer cannot pay small amounts exactly. Without a value-1
    ''' coin, amounts of 0.01 or 0.03 return 0.01, and every other amount returns 0.
    ''' </summary>
    Public Overrides Function QuebrantoDelPago(ByVal CantidadPagar As Decimal) As Decimal
        If GestionaCentimos Then
            Return 0
        Else
            Select Case CantidadPagar
                Case 0.01D, 0.03D
                    Return 0.01D
                Case Else
                    Return 0
            End Select
        End If
    End Function
    Public Overrides Function EntradaDineroIniciar(ByVal TotalDeseado As Decimal, Optional ByVal Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional ByVal Operador As String = "", Optional ByVal Terminal As Decimal = 0D) As String
        Dim Ret As String = ""
        FinalizandoOperacion = False
        If Not mActivo OrElse CK Is Nothing Then Return Traducs.Traducs.Traduc(4010)
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)
        ' Returns early when the device still holds a positive error code, since DameErrorCobro
        ' yields "" otherwise.
        Ret = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If Ret <> "" Then Return Ret
        ' A collection already running in CK_ENABLED or CK_ENABLED_VALIDATING is reused, and no
        ' new Totalize is sent.
        If CK.State = CK_ENABLED OrElse CK.State = CK_ENABLED_VALIDATING Then Return ""
        Try
            If Not CK.Totalize(TotalDeseado * DecimalToInt, False) Then
                Ret = zDameCadenaError(Traducs.Traducs.Traduc(4243))
            End If
            Return Ret
        Catch ex As Exception
            Return Traducs.Traducs.Traduc(4244) & ex.Message
        End Try
    End Function

    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Dim Ret As String = ""

        ' Set before any other check, so a second call, for example one re-entered through
        ' DoEvents, returns "" until EntradaDineroIniciar runs again.
        If FinalizandoOperacion Then Return ""
        FinalizandoOperacion = True
        Contabilidad_DebeActualizarse = True
        ValorFinalizacionDecimal = 0
        If Not mActivo OrElse CK Is Nothing Then Return Traducs.Traducs.Traduc(4010)
        ' An idle device has nothing to finish, so the call returns "".
        If CK.State = CK_IDLE Then Return ""
        ' Waits for note validation to end so the amount read next includes it.
        While CK.State = CK_ENABLED_VALIDATING
            Application.DoEvents()
            Thread.Sleep(5)
        End While
        Try
            ValorFinalizacionDecimal = ConjuntoDinero.IntegerToDecimal(CK_ValueIn())
            ' Both fields take the same value, which lets TotalDineroCajon's FinalCobro case sum
            ' instead of re-reading.
            mEventoTotalEntrado = ValorFinalizacionDecimal
            ' Cleared before Totalize so an earlier Disabled event cannot end the wait below.
            mEventoDisabled = False
            If Not CK.Totalize(CK_ValueIn(), True) Then
                ValorFinalizacionDecimal = 0
                Ret = zDameCadenaError(Traducs.Traducs.Traduc(4245))
            Else
                FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4246))
                ' Waits until CK_Disabled reports the end of the collection.
                While mEventoDisabled = False
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
                FormEspera.Ocultar()
            End If

            If Not FinalizarOperacionCK() Then
                Ret = zDameCadenaError(Traducs.Traducs.Traduc(4241))
            End If
            Return Ret
        Catch ex As Exception
            Return Traducs.Traducs.Traduc(4244) & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The process state argument is ignored. Any positive device error code produces the message.
    ''' </summary>
    Public Overrides Function DameErrorCobro(ByVal tipo As EstadoProcesoCobro) As String
        Return zDameCadenaError(Traducs.Traducs.Traduc(4247))
    End Function

    Public Overrides Function DameErrorPago() As String
        Return zDameCadenaError(Traducs.Traducs.Traduc(4248))
    End Function

    Protected Overrides Sub LiberarRecursos()
        If CK IsNot Nothing Then
            Try
                ' Marks any automatic collection as cancelled before disabling. Errors while
                ' disabling are swallowed so termination still runs.
                mCobroAutomaticoCancelado = True
                Call Me.Habilitar(False)
            Catch ex As Exception

            End Try
        End If
        If CK IsNot Nothing Then
            Try
                CK.Terminate()
                CK = Nothing
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Records the finished operation and its error for FinalizarOperacionCK, then releases the
    ''' loops waiting on mEventoDisabled.
    ''' </summary>
    Private Sub CK_Disabled(ErrorCode As Integer, ErrorDescription As String, CurrentValue As Integer, TargetValue As Integer, State As Byte, Operation As Byte) Handles CK.Disabled
        UltimaOperationFinalizada = Operation
        UltimoErrorCode = ErrorCode
        UltimoErrorDescription = ErrorDescription
        mEventoDisabled = True
    End Sub

    Private Sub CK_StateChange(CurrentState As Byte, OldState As Byte) Handles CK.StateChange
        ' Each entry into CK_ENABLED reports the current amount entered, converted to a decimal.
        If CurrentState = CK_ENABLED Then
            zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(CK_ValueIn()))
        End If
    End Sub

    Private Sub CK_Warning(Code As Integer, Description As String) Handles CK.Warning
        zLanzarAvisoCajon(String.Format("{0}: ({1}) - {2}", "WARNING", Code, Description))
    End Sub

    Private Sub zInfoDineroToCashKeeper(ByVal M As ClsDineroCajonAutomatico)
        If CK Is Nothing Then Exit Sub
        If M Is Nothing Then Exit Sub
        Dim iVax As Integer = M.ValorInteger
        ' Values of zero or below are skipped. Device errors while configuring one denomination
        ' are swallowed, so the others are still sent.
        If iVax <= 0 Then Exit Sub
        Try
            CK.SetMaxLevel(iVax.ToString, M.AlarmaDeMaximoUds.ToString)
            ' The inhibit argument is "0" when the denomination is not disabled and "2" when it
            ' is.
            If M.Deshabilitar = False Then
                CK.SetInhibitState(MainCountryCode, iVax.ToString, "0")
            Else
                CK.SetInhibitState(MainCountryCode, iVax.ToString, "2")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Function zDameCadenaError(ByVal sIntro As String) As String
        ' Only a positive device error code produces text, formatted as intro, code and
        ' description.
        If CK.ErrorCode > 0 Then
            Return String.Format("{0}: ({1}) - {2}", sIntro, CK.ErrorCode, CK.ErrorDescription)
        Else
            Return ""
        End If
    End Function

    Public Overrides Function EnviarAlStacker() As String
        Dim ret As String = ""
        Dim ListaDenom As String = ""
        Dim ListaUds As String = ""

        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(3343))
        ' Builds parallel value and unit lists from ListaDineroToStack for EmptyDeviceSpecific.
        Dim Lx As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroToStack
        For Each M As ClsDineroCajonAutomatico In Lx
            If ListaDenom <> "" Then ListaDenom &= ","
            ListaDenom &= M.ValorInteger
            If ListaUds <> "" Then ListaUds &= ","
            ListaUds &= M.TotalUds.ToString
        Next
        Try
            ' Cleared before the command so only the Disabled event of this operation ends the
            ' wait.
            mEventoDisabled = False
            If Not CK.EmptyDeviceSpecific(ListaDenom, ListaUds) Then
                ret = zDameCadenaError(Traducs.Traducs.Traduc(4251))
            Else
                While mEventoDisabled = False
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
            End If
            If Not FinalizarOperacionCK() Then
                ret = zDameCadenaError(Traducs.Traducs.Traduc(4241))
            End If
        Catch ex As Exception
            ret = Traducs.Traducs.Traduc(4250) & ex.Message
        End Try
        FormEspera.Ocultar()

        Return ret
    End Function
    Protected Overrides Function EnviarAlStackerTodo() As String
        Dim ret As String = ""
        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(3343))
        Try
            mEventoDisabled = False
            If Not CK.EmptyDevice(BrariZoV2.LC_CashBox.LCCB_All) Then
                ret = zDameCadenaError(Traducs.Traducs.Traduc(4251))
            Else
                While mEventoDisabled = False
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
            End If
            If Not FinalizarOperacionCK() Then
                ret = zDameCadenaError(Traducs.Traducs.Traduc(4241))
            End If
        Catch ex As Exception
            ret = Traducs.Traducs.Traduc(4250) & ex.Message
        End Try
        FormEspera.Ocultar()
        Return ret
    End Function
    Public Overrides Function VaciarStacker() As String
        Dim ret As String = ""
        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(3343))
        Try
            ' Coins are emptied first, then notes. Their failure messages are appended, but a
            ' failed discard afterwards replaces them. This method does not wait for a Disabled
            ' event.
            If Not CK.EmptyCashBox(BrariZoV2.LC_CashBox.LCCB_Coins) Then
                ret &= Traducs.Traducs.Traduc(4252)
            End If
            If Not CK.EmptyCashBox(BrariZoV2.LC_CashBox.LCCB_Notes) Then
                ret &= Traducs.Traducs.Traduc(4253)
            End If
            If Not FinalizarOperacionCK() Then
                ret = zDameCadenaError(Traducs.Traducs.Traduc(4241))
            End If
        Catch ex As Exception
            ret = Traducs.Traducs.Traduc(4250) & ex.Message
        End Try
        FormEspera.Ocultar()
        Return ret
    End Function

    Public Overrides Function Contadores_a_cero() As String
        Dim ret As String = ""
        Contabilidad_DebeActualizarse = True
        Try
            With ConjuntoDinero
                For Each M As ClsDineroCajonAutomatico In .ListaDinero
                    ' Forces every denomination's level to 0. An exception stops the remaining
                    ' ones, and the counts are then re-read from the device.
                    CK.ForceCoinLevel(M.ValorInteger, 0, False)
                Next
            End With
        Catch ex As Exception
            ret = Traducs.Traducs.Traduc(4250) & ex.Message
        End Try
        RellenaContabilidad()
        Return ret
    End Function
    ''' <summary>
    ''' Returns the amount entered in integer units. A failed ValueIN call yields 0, the same as
    ''' nothing entered.
    ''' </summary>
    Private Function CK_ValueIn() As Integer
        Dim iReturn As Integer
        If CK.ValueIN(iReturn, 255) Then
            Return iReturn
        Else
            Return 0
        End If
    End Function

End Class
