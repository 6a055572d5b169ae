' Drives a POS for .NET CashChanger as an automatic cash drawer. The constructor opens, claims and
' enables the device; if it ends up active, it builds the denomination set from the device's
' counts and cash lists and then configures it on the hardware. A deposit runs from
' EntradaDineroIniciar through repeated DataEvent notifications to EntradaDineroFinalizar. Payouts
' go through DispenseChange or DispenseCash, and count corrections go through AdjustCashCounts.
' Device errors come back as message strings, with an empty string meaning success. The device
' reference, the inherited mActivo flag and ConjuntoDinero are the state all methods share.
Imports System.Data.SqlClient
Imports Perifericos.ClsConjuntoDinero
Imports Traducs.Traducs

''' <summary>
''' Control de Posfor.NET Cash Changer
''' </summary>
Public Class HAL_CajonAutomaticoPosForNet
    Inherits HAL_CajonAutomatico

    ''' <summary>
    ''' Declared WithEvents so the DataEvent handler below is bound to it. It becomes Nothing after
    ''' a failed construction or after LiberarRecursos, and from then on Habilitar only disables the
    ''' base state.
    ''' </summary>
    Protected WithEvents mCajonAutomatico As Microsoft.PointOfService.CashChanger

    Public Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow, ByVal xCajonAutomatico As Microsoft.PointOfService.CashChanger)
        MyBase.New(nDecimales, drCajonAutomatico)
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.EnviarAlStacker

        mCajonAutomatico = xCajonAutomatico


        FormEspera.MostrarMensaje(Traduc(4072)) 'Iniciando Cajón Automático
        Try
            ' Any error text from enabling is kept in ErrorCreacionDispositivo instead of being
            ' thrown. The denomination set is only built when the drawer ended up active.
            Me.ErrorCreacionDispositivo = Habilitar(True)
            If (mActivo) Then
                ' This order is required because the hardware configuration walks the denomination
                ' set that InicializarConjuntoMonedas fills.
                InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                ConfiguraConjuntoMonedasEnHardware()
            End If
        Catch ex As Exception
            ' Any exception during setup disables the drawer and drops the device. Methods that
            ' test mActivo then return early instead of touching the device.
            Habilitar(False)
            mActivo = False
            mCajonAutomatico = Nothing
        End Try
        FormEspera.Ocultar()
    End Sub


    ''' <summary>
    ''' Each data event reports the running deposited total. In UnifiedPOS, DataEventEnabled is
    ''' reset to False after an event is delivered. Without re-arming it here, only the first
    ''' insertion of a deposit would be reported.
    ''' </summary>
    Private Sub mCajonAutomatico_DataEvent(ByVal sender As Object, ByVal e As Microsoft.PointOfService.DataEventArgs) Handles mCajonAutomatico.DataEvent
        zLanzarHayEntradaDinero(TotalDineroEntrado)
        mCajonAutomatico.DataEventEnabled = True
    End Sub

    ''' <summary>
    ''' Returns an empty string on success or when nothing changes. If the device is Nothing, only
    ''' the base state is disabled. Enabling runs Open, Claim, DeviceEnabled and DataEventEnabled in
    ''' that order, and disabling runs the same steps in reverse.
    ''' </summary>
    Public Overrides Function Habilitar(b As Boolean) As String
        If mCajonAutomatico Is Nothing Then

            MyBase.Habilitar(False)
            Return ""
        End If

        ' A request that matches the current mActivo state does nothing. Calling Habilitar(True)
        ' twice therefore does not try to open and claim the device again.
        If b = mActivo Then
            Return ""
        End If

        ' The base state changes before the device calls. The handler below puts it back to
        ' disabled if any of those calls throws.
        MyBase.Habilitar(b)

        Try
            If b Then
                mCajonAutomatico.Open()
                mCajonAutomatico.Claim(0)
                mCajonAutomatico.DeviceEnabled = b
                mCajonAutomatico.DataEventEnabled = b

            Else
                mCajonAutomatico.DeviceEnabled = b
                mCajonAutomatico.DataEventEnabled = b
                mCajonAutomatico.Release()
                mCajonAutomatico.Close()

            End If
        Catch ex As Exception
            ' A failed enable closes the device again; a failed disable may leave it partly
            ' open. Only the base state and the message reflect the failure.
            MyBase.Habilitar(False)
            If b Then
                Try
                    mCajonAutomatico.Close()
                Catch
                End Try
            End If
            Return ex.Message
        End Try
        Return ""

    End Function

    ''' <summary>
    ''' Only denominations reported by ReadCashCounts enter the set. The exit lists then mark
    ''' entries Pagable and the deposit lists mark them Cobrable, each also tagged as coin or bill.
    ''' A value found in a list but missing from the counts is ignored. For example, 200 in
    ''' ExitCashList.Coins with no 200 count marks nothing.
    ''' </summary>
    Public Overrides Sub InicializarConjuntoMonedas(ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow)
        Dim Moneda As Integer
        Dim M As ClsDineroCajonAutomatico

        'monedas admitidas actualmente
        For Each cc As Microsoft.PointOfService.CashCount In mCajonAutomatico.ReadCashCounts.Counts
            ' Nominal values stay in the device's integer units, and ConjuntoDinero converts
            ' between these and decimal amounts.
            M = ConjuntoDinero.AddInteger(cc.NominalValue)
            M.TotalUds = cc.Count
        Next

        'monedas admitidas totalmente
        For Each Moneda In mCajonAutomatico.ExitCashList.Coins

            M = ConjuntoDinero.BuscarMonedaInteger(Moneda)
            If M IsNot Nothing Then
                M.EsMoneda = True
                M.Pagable = True
            End If
        Next Moneda

        For Each Moneda In mCajonAutomatico.ExitCashList.Bills

            M = ConjuntoDinero.BuscarMonedaInteger(Moneda)
            If M IsNot Nothing Then
                M.EsBillete = True
                M.Pagable = True
            End If
        Next Moneda

        For Each Moneda In mCajonAutomatico.DepositCashList.Coins

            M = ConjuntoDinero.BuscarMonedaInteger(Moneda)
            If M IsNot Nothing Then
                M.EsMoneda = True
                M.Cobrable = True
            End If
        Next Moneda

        For Each Moneda In mCajonAutomatico.DepositCashList.Bills

            M = ConjuntoDinero.BuscarMonedaInteger(Moneda)
            If M IsNot Nothing Then
                M.EsBillete = True
                M.Cobrable = True
            End If
        Next Moneda

        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
    End Sub

    ''' <summary>
    ''' Refreshes TotalUds only for denominations already in the set. Device values that are not in
    ''' the set are skipped, and SoloDesgloseAlmacen is not used here. It does nothing while the
    ''' drawer is inactive.
    ''' </summary>
    Public Overrides Sub RellenaContabilidad(Optional ByVal SoloDesgloseAlmacen As Boolean = False)
        If mActivo Then
            Dim M As ClsDineroCajonAutomatico
            Dim Moneda As Integer

            'monedas admitidas actualmente
            For Each cc As Microsoft.PointOfService.CashCount In mCajonAutomatico.ReadCashCounts.Counts
                'por configuracion del Azkoyen, se considera que reciclador y almacen es lo mismo
                Moneda = cc.NominalValue
                M = ConjuntoDinero.BuscarMonedaInteger(Moneda)
                If M IsNot Nothing Then
                    M.TotalUds = cc.Count
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies the per-denomination units of the deposit in progress into EntradaDineroUds.
    ''' Denominations that are not in the set are dropped.
    ''' </summary>
    Protected Overrides Sub RellenaDineroEntrado()
        If Not mActivo Then Exit Sub

        Dim M As ClsDineroCajonAutomatico
        Dim Moneda As Integer

        'monedas admitidas actualmente
        For Each cc As Microsoft.PointOfService.CashCount In mCajonAutomatico.DepositCounts
            Moneda = cc.NominalValue
            M = ConjuntoDinero.BuscarMonedaInteger(Moneda)
            If M IsNot Nothing Then
                M.EntradaDineroUds = cc.Count
            End If
        Next
    End Sub

    ''' <summary>
    ''' DepositAmount is in device integer units and is converted with the same ConjuntoDinero scale
    ''' used for nominal values.
    ''' </summary>
    Public Overrides Function TotalDineroEntrado() As Decimal
        If Not mActivo Then Return 0

        Return ConjuntoDinero.IntegerToDecimal(mCajonAutomatico.DepositAmount)

    End Function

    ''' <summary>
    ''' The device chooses the denominations for the whole amount. CambiosAnyadidos is always zero,
    ''' and Origen is not used.
    ''' </summary>
    Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String
        CambiosAnyadidos = 0
        Try
            Dim cantidadInt As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)
            mCajonAutomatico.DispenseChange(cantidadInt)
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Dispenses exactly the listed denominations. Each entry's TotalUds becomes the count of its
    ''' CashCount.
    ''' </summary>
    Public Overrides Function PagoDirectoDesglosado(ByVal Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion) As String
        Try

            'dispensar el total que queremos dispensar
            Dim CashCountorm() As Microsoft.PointOfService.CashCount = zListaDineroProcesoToCashCount(Mx)
            mCajonAutomatico.DispenseCash(CashCountorm)
        Catch ex As Exception
            Return ex.Message
        End Try

        Return ""
    End Function


    Public Overrides Function EntradaDineroIniciar(ByVal TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
        ' Checked before the base bookkeeping, so an unavailable drawer leaves the deposit state
        ' untouched.
        If (Not mActivo) OrElse (mCajonAutomatico Is Nothing) Then Return Traduc(4010) 'Cajón no esta disponible

        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        ' The status is checked both before and after BeginDeposit. A blocking condition found
        ' here stops the deposit before it starts.
        Dim s As String = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If s <> "" Then Return s

        Try
            mCajonAutomatico.BeginDeposit()
            s = DameErrorCobro(EstadoProcesoCobro.ProcesoIniciado)
            Return s
        Catch ex As Exception 'a lo loco
            ' Any exception from the device is reduced to one generic message, and its own text is
            ' dropped.
            Return Traduc(4094) 'Error al procesar la entrada de dinero.
        End Try

    End Function

    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        If (Not mActivo) OrElse (mCajonAutomatico Is Nothing) Then Return Traduc(4010) 'Cajón no esta disponible

        Try
            ' FixDeposit freezes the deposited amount before EndDeposit. With NoChange, the
            ' deposited cash is kept and no change is returned.
            mCajonAutomatico.FixDeposit()
            mCajonAutomatico.EndDeposit(Microsoft.PointOfService.CashDepositAction.NoChange)
            Return DameErrorCobro(EstadoProcesoCobro.ProcesoFinalizado)
        Catch ex As Exception 'a lo loco
            Return Traduc(4094) 'Error al procesar la entrada de dinero.
        End Try
    End Function

    ''' <summary>
    ''' Messages build up through zAddError, one at most from the deposit status and one from the
    ''' full status, so both can appear together. Which deposit-status message appears depends on
    ''' the stage passed in tipo. If either status cannot be read, the generic error is appended.
    ''' </summary>
    Public Overrides Function DameErrorCobro(ByVal tipo As HAL_CajonAutomatico.EstadoProcesoCobro) As String
        Dim error1 As String = ""
        Try
            Select Case mCajonAutomatico.DepositStatus

                Case 3
                    error1 = zAddError(error1, Traduc(4096)) 'Lleno

                Case 5
                    'DISP_DepositStatus_End 
                    If tipo <> EstadoProcesoCobro.ProcesoFinalizado Then
                        error1 = zAddError(error1, Traduc(4097)) 'Todos los dispositivos deben estar finalizados para poder realizar la transacción."
                    End If

                Case 1, 4
                    'DISP_DepositStatus_NoDeposit_Stop
                    'DISP_DepositStatus_NoDeposit
                    If tipo = 0 Then
                        error1 = zAddError(error1, Traduc(4098)) 'Por favor inserte el dinero a ingresar.
                    End If

                    If tipo = EstadoProcesoCobro.ProcesoFinalizado Then
                        error1 = zAddError(error1, Traduc(4099)) 'No ha ingresado dinero.
                    End If

                Case 2
                    'DISP_DepositStatus_NdsDeposit
                    If tipo = EstadoProcesoCobro.ProcesoIniciado Then
                        error1 = zAddError(error1, Traduc(4100)) 'No se admiten billetes no depositables. Por favor saquelos.
                    End If

            End Select


            Select Case mCajonAutomatico.FullStatus
                Case 21
                    error1 = zAddError(error1, Traduc(4113)) 'Totalmente lleno
                Case Else

            End Select

        Catch ex As Exception
            error1 = zAddError(error1, Traduc(4094)) 'Error al procesar la entrada de dinero.
        End Try

        Return error1
    End Function

    Public Overrides Function DameErrorPago() As String
        ' Only this one device status value produces a payout error; every other status gives an
        ' empty string.
        If mCajonAutomatico.DeviceStatus = 31 Then Return Traduc(4117) 'Fuera de servicio.

        Return ""
    End Function

    ''' <summary>
    ''' Virtual collection: no cash is inserted. The denomination's total value on the device is
    ''' raised by ValorCobro. Example: 5.00 held in 0.50 coins plus ValorCobro 1.00 is submitted
    ''' as 6.00. A device error is returned as its message; otherwise the result is empty.
    ''' </summary>
    Public Overrides Function CobroVirtualDecimal(ByVal Moneda As Decimal, ByVal ValorCobro As Decimal) As String
        ' The counts are refreshed first so that M.TotalDecimal holds the device's current total
        ' before ValorCobro is added to it.
        RellenaContabilidad()

        Dim M As ClsDineroCajonAutomatico

        M = ConjuntoDinero.BuscarMonedaDecimal(Moneda)
        If M Is Nothing Then Return Traduc(4119) 'Moneda o billete no soportado por el cajón automático.
        Dim CambioContar As ClsDineroCajonAutomatico = M.DameDuplicadoParaProceso

        CambioContar.TotalDecimal = M.TotalDecimal + ValorCobro
        Dim LM As New List(Of ClsDineroCajonAutomatico)
        Try
            LM.Add(CambioContar)
            Dim Monedero() As Microsoft.PointOfService.CashCount = zListaDineroProcesoToCashCount(LM)

            'seteamos p acial contador de monedas, para pagar el total que necesitamos pagar
            mCajonAutomatico.AdjustCashCounts(Monedero)

        Catch ex As Exception
            Return ex.Message
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Refreshes the counts, then submits one entry per known denomination through
    ''' AdjustCashCounts. A device error is returned as its message; otherwise the result is empty.
    ''' </summary>
    Public Overrides Function Contadores_a_cero() As String

        ' One entry is built per known denomination, including those with zero units, and all of
        ' them are submitted in a single AdjustCashCounts call.
        Dim LM As New List(Of ClsDineroCajonAutomatico)
        Dim Cambio As ClsDineroCajonAutomatico
        RellenaContabilidad()

        For Each M As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero

            Cambio = M.DameDuplicadoParaProceso()
            LM.Add(Cambio)
        Next

        Try

            Dim Monedero() As Microsoft.PointOfService.CashCount = zListaDineroProcesoToCashCount(LM)

            mCajonAutomatico.AdjustCashCounts(Monedero)

        Catch ex As Exception
            Return ex.Message
        End Try

        Return ""
    End Function


    ''' <summary>
    ''' The cancel flag is set before disabling. The reference is cleared in Finally even if
    ''' disabling throws, so later Habilitar calls take the Nothing branch.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        If mCajonAutomatico Is Nothing Then Exit Sub

        Try
            mCobroAutomaticoCancelado = True
            Me.Habilitar(False)
        Catch ex As Exception

        Finally
            mCajonAutomatico = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Builds one slot per list entry, in list order. Example: a 50 coin with 10 units and a 500
    ''' bill with 2 units give Coin(50,10) and Bill(500,2). An empty list returns Nothing rather
    ''' than an empty array. An entry marked as neither coin nor bill leaves its slot as Nothing.
    ''' </summary>
    Protected Function zListaDineroProcesoToCashCount(ListaM As List(Of ClsDineroCajonAutomatico)) As Microsoft.PointOfService.CashCount()
        Dim Cont As Integer
        Dim NMonedas As Integer = ListaM.Count
        If NMonedas < 1 Then Return Nothing
        Dim Contar(NMonedas - 1) As Microsoft.PointOfService.CashCount


        For Each Dinero As ClsDineroCajonAutomatico In ListaM
            If Dinero.EsMoneda AndAlso (Cont < NMonedas) Then
                Contar(Cont) = New Microsoft.PointOfService.CashCount(Microsoft.PointOfService.CashCountType.Coin, Dinero.ValorInteger, Dinero.TotalUds)
            End If

            ' For an entry marked both coin and bill, this Bill count replaces the Coin count set
            ' just above.
            If Dinero.EsBillete AndAlso (Cont < NMonedas) Then
                Contar(Cont) = New Microsoft.PointOfService.CashCount(Microsoft.PointOfService.CashCountType.Bill, Dinero.ValorInteger, Dinero.TotalUds)
            End If
            ' The index advances for every entry, so slots stay aligned with list positions even
            ' when one is left unset.
            Cont += 1
        Next
        Return Contar
    End Function

End Class
