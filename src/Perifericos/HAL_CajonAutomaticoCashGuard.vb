' Drives an automatic cash changer through the OPOS CashChanger control and adapts it to the
' HAL_CajonAutomatico base class. The constructor creates the control, reads the port, login and
' password from the configuration row, and calls Habilitar, which opens, configures with DirectIO,
' claims and enables the device in that order. A collection starts the deposit in
' EntradaDineroIniciar, takes running totals from DataEvent while mEntradaDineroHabilitada is set,
' and closes it with EndDeposit in EntradaDineroFinalizar. PagoDirecto dispenses and first ejects
' any deposit left open, and every hardware wait polls State while pumping Windows messages.
Imports OposCashChanger_1_10_Lib
Imports Microsoft.PointOfService
Imports Traducs

Public Class HAL_CajonAutomaticoCashGuard
    Inherits HAL_CajonAutomatico

    ''' <summary>
    ''' Codes compared against DepositStatus, FullStatus and DeviceStatus. Only Empty, NearEmpty,
    ''' Full, NearFull and Jam are tested in this class.
    ''' </summary>
    Private Enum StatusUpdateEvent
        Ok = 0
        Empty = 11
        NearEmpty = 12
        EmptyOK = 13
        Full = 21
        NearFull = 22
        FullOK = 23
        Jam = 31
        JamOK = 32
        Async = 91
    End Enum

    ''' <summary>
    ''' Command numbers passed as the first DirectIO argument. Habilitar sends CASHREG_ID,
    ''' CASHIER_ID, PORTSETTINGS and INITSETTINGS after Open and before ClaimDevice. RESET is used
    ''' by Reiniciar and zReseteaError, and PAYOUT by zPayOut.
    ''' </summary>
    Private Enum cmdDirectIO
        CHANGE = 1
        REGRET = 2
        RESET = 3
        PAYOUT = 4
        CASHREG_ID = 5
        CASHIER_ID = 6
        PORTSETTINGS = 7
        INITSETTINGS = 8
    End Enum

    ''' <summary>
    ''' Declared WithEvents so the DataEvent handler below is connected. It is set to Nothing when
    ''' creation or setup throws, and Habilitar and LiberarRecursos then return without touching the
    ''' device.
    ''' </summary>
    Protected WithEvents mCajonAutomatico As OPOSCashChanger

    Private strDeviceName As String = "CGChanger.CashGuardSO"
    ''' <summary>
    ''' Default that the constructor overwrites from the configuration row. Port 3, for example,
    ''' becomes "Type:RS232;Name:COM3;".
    ''' </summary>
    Private txtPortSettings As String = "Type:RS232;Name:COM1;"
    Private txtInitSettings As String = ""
    Private txtLogin As String = "1"
    Private txtPassword As String = "1"

    ''' <summary>
    ''' Lets DataEvent update the total. It is set only after the deposit has been started and
    ''' fixed, and both EntradaDinero methods clear it first.
    ''' </summary>
    Private mEntradaDineroHabilitada As Boolean
    ''' <summary>
    ''' Deposited amount in the device's integer units, taken from DepositAmount or a DataEvent
    ''' Status. It is converted with ConjuntoDinero.IntegerToDecimal before it leaves the class.
    ''' </summary>
    Private mTotalDineroEntrado As Integer
    ''' <summary>
    ''' Set when a collection is finalized. PagoDirecto uses it to decide whether an unfinished
    ''' deposit must be ejected before dispensing, then clears it.
    ''' </summary>
    Private mEndDepositRealizado As Boolean
    ''' <summary>
    ''' Set by a failed dispense or payout and reported first by DameErrorPago.
    ''' </summary>
    Private mErrorPagoInterno As Boolean

    '*************INICIO********************

    Public Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow)
        MyBase.New(nDecimales, drCajonAutomatico)

        mNecesitaLiberarseEnMenuGeneral = True
        mAdmiteContabilidad = False
        mAdmiteRecaudacion = False
        mAdmitePagoDesglosado = False
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.NoImplementado

        Try
            ' If the control cannot be created, the device stays inactive and the constructor
            ' exits before the wait message is shown.
            mCajonAutomatico = New OPOSCashChangerClass
        Catch ex As Exception
            mActivo = False
            mCajonAutomatico = Nothing
            ErrorCreacionDispositivo = Traduc(13897) & " " & ex.Message
            Exit Sub
        End Try

        ' The wait message stays up while the device is configured. It is hidden on both the
        ' success and the exception path.
        FormEspera.MostrarMensaje(Traducs.Traduc(4072))
        Try
            ' The Byte conversion throws for values outside 0 to 255 or for non-numeric data, and
            ' the Catch below handles that.
            Dim nPorCom As Decimal = CType(CType(drCajonAutomatico("CashGuardPort"), Byte), Decimal)
            txtPortSettings = String.Format("Type:RS232;Name:COM{0};", nPorCom)
            txtLogin = CType(drCajonAutomatico("CashGuardLogin"), String)
            txtPassword = CType(drCajonAutomatico("CashGuardPassword"), String)

            ' Habilitar returns an empty string on success. Only that result marks the device
            ' active, and any other text is kept as the creation error.
            ErrorCreacionDispositivo = Habilitar(True)
            If ErrorCreacionDispositivo = "" Then
                mActivo = True
            End If
        Catch ex As Exception
            mActivo = False
            mCajonAutomatico = Nothing
            ErrorCreacionDispositivo = Traduc(13897) & " " & ex.Message
        End Try
        FormEspera.Ocultar()
    End Sub

    ''' <summary>
    ''' Status carries the running deposited amount in integer units. Under OPOS, DataEventEnabled
    ''' is reset to False after each delivered event, so it is re-armed here while the device is
    ''' enabled to receive the next total.
    ''' </summary>
    Private Sub mCajonAutomatico_DataEvent(Status As Integer) Handles mCajonAutomatico.DataEvent
        If mEntradaDineroHabilitada Then
            mTotalDineroEntrado = Status
            zLanzarHayEntradaDinero(Me.TotalDineroEntrado)
        End If
        If mCajonAutomatico.DeviceEnabled Then
            mCajonAutomatico.DataEventEnabled = True
        End If
    End Sub

    Private Sub mCajonAutomatico_DirectIOEvent(EventNumber As Integer, ByRef pData As Integer, ByRef pString As String) Handles mCajonAutomatico.DirectIOEvent

    End Sub

    Private Sub mCajonAutomatico_StatusUpdateEvent(Data As Integer) Handles mCajonAutomatico.StatusUpdateEvent

    End Sub

#Region " INICIO "


    ''' <summary>
    ''' Always releases the base state first. Each setup helper closes the device itself before
    ''' returning an error, so a non-empty result means the device is left closed. Passing False
    ''' only releases.
    ''' </summary>
    Public Overrides Function Habilitar(ByVal b As Boolean) As String
        If mCajonAutomatico Is Nothing Then
            MyBase.Habilitar(False)
            Return ""
        End If

        MyBase.Habilitar(False)
        Try
            If b Then
                Dim sError As String
                sError = zIniOpen()
                If Not sError = "" Then Return sError
                sError = zIniDirectIO(cmdDirectIO.CASHREG_ID, txtLogin)
                If Not sError = "" Then Return sError
                sError = zIniDirectIO(cmdDirectIO.CASHIER_ID, txtPassword)
                If Not sError = "" Then Return sError
                sError = zIniDirectIO(cmdDirectIO.PORTSETTINGS, txtPortSettings)
                If Not sError = "" Then Return sError
                sError = zIniDirectIO(cmdDirectIO.INITSETTINGS, txtInitSettings)
                If Not sError = "" Then Return sError
                sError = zIniClaimDevice()
                If Not sError = "" Then Return sError
                mCajonAutomatico.DeviceEnabled = b
                ' A failed enable is reported through ResultCode, so the code is saved before
                ' zLiberaDispositivo runs and changes it.
                If mCajonAutomatico.ResultCode <> 0 Then
                    Dim nResultado As Integer = mCajonAutomatico.ResultCode
                    zLiberaDispositivo()
                    Return "CASHGUARD ERROR (DeviceEnabled): " & nResultado
                End If
                mCajonAutomatico.DataEventEnabled = b
                MyBase.Habilitar(True)
            Else
                zLiberaDispositivo()
            End If
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""

    End Function

#End Region

    ''' <summary>
    ''' Returns 0 while inactive, whatever total is stored.
    ''' </summary>
    Public Overrides Function TotalDineroEntrado() As Decimal
        If Not mActivo Then Return 0
        TotalDineroEntrado = ConjuntoDinero.IntegerToDecimal(mTotalDineroEntrado)
    End Function

#Region " PAYOUT "

    ''' <summary>
    ''' If the last collection was never finalized, the open deposit is ejected first.
    ''' DispenseChange returning 0 waits until the device leaves Busy. A non-zero code sets
    ''' mErrorPagoInterno and still returns an empty string, so callers learn of it through
    ''' DameErrorPago. CambiosAnyadidos is always 0.
    ''' </summary>
    Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal,
                    ByRef CambiosAnyadidos As Decimal,
                    ByVal Origen As OrigenTransaccion) As String
        CambiosAnyadidos = 0

        If Not mEndDepositRealizado Then zExpulsaDineroNoAceptado()
        mEndDepositRealizado = False

        Try
            mErrorPagoInterno = False
            Dim CashIn As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)
            Dim Ret As Integer = mCajonAutomatico.DispenseChange(CashIn)
            If Ret = 0 Then
                zEsperaFinalizarOperacion()
            Else
                mErrorPagoInterno = True
            End If
        Catch ex As Exception
            mErrorPagoInterno = True
            Return ex.Message
        End Try
        Return ""
    End Function

    Private Sub zPayOut(Deposito As Decimal, Cambio As Decimal)
        Try
            mErrorPagoInterno = False
            Dim strParamDep, strParamChange, strParam As String
            Dim NDineroDeposita As Integer = ConjuntoDinero.DecimalToInteger(Deposito)
            strParamDep = NDineroDeposita.ToString.PadLeft(8, "0"c)
            Dim NDineroCambio As Integer = ConjuntoDinero.DecimalToInteger(Cambio)
            strParamChange = NDineroCambio.ToString.PadLeft(8, "0"c)
            ' Builds "<change><deposit>", each part padded to 8 digits. For example, a deposit of
            ' 1250 and change of 250 in integer units give "<00000250><00001250>".
            strParam = String.Format("<{0}><{1}>", strParamChange, strParamDep)

            If mCajonAutomatico.DirectIO(cmdDirectIO.PAYOUT, 0, strParam) = 0 Then
                zEsperaFinalizarOperacion()
            Else
                mErrorPagoInterno = True
            End If
        Catch ex As Exception
            mErrorPagoInterno = True
        End Try
    End Sub

#End Region

#Region " COBRO "

    ''' <summary>
    ''' Clears the DataEvent flag before any early return, so a failed start cannot keep updating
    ''' the total.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(ByVal TotalDeseado As Decimal,
                            Optional ByVal Origen As OrigenTransaccion = OrigenTransaccion.Cobro,
                            Optional ByVal Operador As String = "",
                            Optional ByVal Terminal As Decimal = 0) As String
        mEntradaDineroHabilitada = False

        If (Not mActivo OrElse mCajonAutomatico Is Nothing) Then
            Return Traducs.Traduc(4010)
        End If

        Dim strCobroIniciado As String = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If strCobroIniciado <> "" Then Return strCobroIniciado

        Try
            mCajonAutomatico.BeginDeposit()
            ' Status text is read after BeginDeposit and returned on the success path too, so jam
            ' or full notices reach the caller.
            strCobroIniciado = DameErrorCobro(EstadoProcesoCobro.ProcesoIniciado)
            ' FixDeposit is called before DepositAmount to seed the total that the first
            ' notification shows.
            mCajonAutomatico.FixDeposit()
            mTotalDineroEntrado = mCajonAutomatico.DepositAmount
            mEntradaDineroHabilitada = True

            MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)
            zLanzarHayEntradaDinero(Me.TotalDineroEntrado)

            Return strCobroIniciado
        Catch ex As Exception
            Return Traducs.Traduc(4094)
        End Try
    End Function

    ''' <summary>
    ''' Uses the standard EndDeposit actions: 1 gives change, 2 keeps the money without change, 3
    ''' repays the deposit. For example, with a total of 10 and 12 entered, the change is 2, so
    ''' action 1 is used. With exactly 10 entered, or a total of 0, action 2 is used. A cancel uses
    ''' action 3 and zeroes the total.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        mEntradaDineroHabilitada = False
        ' Set before the active check, so PagoDirecto skips ejection even when this returns early.
        mEndDepositRealizado = True
        If (Not mActivo OrElse mCajonAutomatico Is Nothing) Then
            Return Traducs.Traduc(4010)
        End If
        Try
            mCajonAutomatico.FixDeposit()

            If Not HeCancelado Then
                Dim total As Decimal = mEventoTotalDeseado
                Dim cambio As Decimal = ConjuntoDinero.IntegerToDecimal(mTotalDineroEntrado) - total
                If (total > 0 AndAlso cambio > 0) Then
                    mCajonAutomatico.EndDeposit(1)
                Else
                    mCajonAutomatico.EndDeposit(2)
                End If
            Else
                mCajonAutomatico.EndDeposit(3)
                mTotalDineroEntrado = 0
            End If

            Return DameErrorCobro(EstadoProcesoCobro.ProcesoFinalizado)
        Catch ex As Exception
            Return Traducs.Traduc(4094)
        End Try
    End Function

#End Region

#Region " Rutinas Generales "

    ''' <summary>
    ''' Builds the message with zAddError. A jam is ignored once the process is finalized, a full
    ''' cash box is always reported, and any exception, including one from a missing control, adds
    ''' the generic device error.
    ''' </summary>
    Public Overrides Function DameErrorCobro(ByVal tipo As EstadoProcesoCobro) As String
        DameErrorCobro = ""
        Try
            Dim nRet As Integer = mCajonAutomatico.DepositStatus
            If nRet = StatusUpdateEvent.Jam Then
                If tipo <> EstadoProcesoCobro.ProcesoFinalizado Then DameErrorCobro = zAddError(DameErrorCobro, Traducs.Traduc(4097))
            End If

            Dim nRet2 As Integer = mCajonAutomatico.FullStatus
            If nRet2 = StatusUpdateEvent.Full Then
                DameErrorCobro = zAddError(DameErrorCobro, Traducs.Traduc(4113))
            End If
        Catch ex As Exception
            DameErrorCobro = zAddError(DameErrorCobro, Traducs.Traduc(4094))
        End Try
    End Function

    ''' <summary>
    ''' The internal payout failure takes priority over the device's jam status.
    ''' </summary>
    Public Overrides Function DameErrorPago() As String
        If mErrorPagoInterno Then
            Return Traducs.Traduc(19418)
        End If

        If mCajonAutomatico.DeviceStatus = StatusUpdateEvent.Jam Then
            Return Traducs.Traduc(4117)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Each matching condition appends its own line ending in CrLf. The result is an empty string
    ''' when the device is in none of these states.
    ''' </summary>
    Public Overrides Function DameAvisos() As String
        DameAvisos = ""
        If mCajonAutomatico.DeviceStatus = StatusUpdateEvent.Empty Then
            DameAvisos &= Traducs.Traduc(19515) & vbCrLf
        End If

        If mCajonAutomatico.DeviceStatus = StatusUpdateEvent.NearEmpty Then
            DameAvisos &= Traducs.Traduc(19516) & vbCrLf
        End If

        If mCajonAutomatico.FullStatus = StatusUpdateEvent.Full Then
            DameAvisos &= Traducs.Traduc(19517) & vbCrLf
        End If

        If mCajonAutomatico.FullStatus = StatusUpdateEvent.NearFull Then
            DameAvisos &= Traducs.Traduc(19518) & vbCrLf
        End If
    End Function

    ''' <summary>
    ''' Marks the automatic collection as cancelled before closing the device. Exceptions are
    ''' swallowed so that release can continue.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        If mCajonAutomatico Is Nothing Then Exit Sub

        Try
            mCobroAutomaticoCancelado = True
            zLiberaDispositivo()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing for an empty list, otherwise an array in list order. An entry that is
    ''' neither coin nor bill leaves its slot as Nothing.
    ''' </summary>
    Protected Function zListaDineroProcesoToCashCount(ListaM As List(Of ClsDineroCajonAutomatico)) As CashCount()
        Dim NumElement As Integer = ListaM.Count
        If NumElement < 1 Then Return Nothing
        Dim lDinero(0 To NumElement - 1) As CashCount
        Dim Index As Integer
        For Each dineroCA As ClsDineroCajonAutomatico In ListaM
            If dineroCA.EsMoneda AndAlso Index < NumElement Then lDinero(Index) = New CashCount(CashCountType.Coin, dineroCA.ValorInteger, dineroCA.TotalUds)
            If dineroCA.EsBillete AndAlso Index < NumElement Then lDinero(Index) = New CashCount(CashCountType.Bill, dineroCA.ValorInteger, dineroCA.TotalUds)
            Index += 1
        Next
        Return lDinero
    End Function


#End Region

#Region "Reinicio"


    ''' <summary>
    ''' Sends RESET with the port settings. Only an exception produces a message; the DirectIO
    ''' return code is not inspected.
    ''' </summary>
    Public Overrides Function Reiniciar() As String
        Try
            mCajonAutomatico.DirectIO(cmdDirectIO.RESET, 0, txtPortSettings)
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

#End Region

#Region " LIMPIEZA "

    Public Overrides Function ProcesoLimpieza() As String
        zExpulsaDineroNoAceptado()
        Return ""
    End Function

    ''' <summary>
    ''' Opens and fixes a fresh deposit to read the amount the device holds, then repays it with
    ''' EndDeposit(3) and clears any error state. It returns the ejected amount in integer units, or
    ''' 0 if an exception occurs before it is read.
    ''' </summary>
    Private Function zExpulsaDineroNoAceptado() As Decimal
        Try
            zEsperaFinalizarOperacion()
            mCajonAutomatico.BeginDeposit()
            mCajonAutomatico.FixDeposit()
            zEsperaFinalizarOperacion()
            zExpulsaDineroNoAceptado = mCajonAutomatico.DepositAmount
            mCajonAutomatico.EndDeposit(3)
            zEsperaFinalizarOperacion()
            zReseteaError()
            If zExpulsaDineroNoAceptado > 0 Then
                ' The pause and message pumping apply only when money was actually returned.
                Threading.Thread.Sleep(1500) 'Espera impuesta por el fabricante.
                System.Windows.Forms.Application.DoEvents() 'Para que no se bloquee al mostrar el dinero a expulsar.
            End If
        Catch ex As Exception
        End Try
    End Function

#End Region

#Region " Rutinas de acceso a hardware "

    Private Function zIniOpen() As String
        Dim Ret As Integer
        Try
            ' strDeviceName is the OPOS logical device name. A non-zero result is an OPOS error
            ' code.
            Ret = mCajonAutomatico.Open(strDeviceName)
        Catch ex As Exception
            zLiberaDispositivo()
            Return "CASHGUARD EXCEPTION (Open): " & ex.Message
        End Try
        If Ret <> 0 Then
            zLiberaDispositivo()
            Return "CASHGUARD ERROR (Open): " & Ret
        End If
        Return ""
    End Function

    Private Function zIniDirectIO(ByVal comando As Integer, ByVal sParam As String) As String
        Dim nRet As Integer
        Try
            nRet = mCajonAutomatico.DirectIO(comando, 0, sParam)
        Catch ex As Exception
            zLiberaDispositivo()
            ' Exception text includes the command number and parameter to show which setup step
            ' failed.
            Return String.Format("CASHGUARD EXCEPTION (DirectIO <{1},{2}>): {0}", ex.Message, comando, sParam)
        End Try
        If nRet <> 0 Then
            zLiberaDispositivo()
            Return String.Format("CASHGUARD ERROR (DirectIO): {0}", nRet)
        End If
        Return ""
    End Function

    Private Function zIniClaimDevice() As String
        Dim Ret As Integer
        Try
            Ret = mCajonAutomatico.ClaimDevice(0)
        Catch ex As Exception
            zLiberaDispositivo()
            Return "CASHGUARD EXCEPTION (ClaimDevice): " & ex.Message
        End Try
        If Ret <> 0 Then
            zLiberaDispositivo()
            Return "CASHGUARD ERROR (ClaimDevice): " & Ret
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Undoes Habilitar in reverse order. Each step is guarded by the current control state, so it
    ''' works after a partial setup or when nothing was opened. Errors are ignored.
    ''' </summary>
    Private Sub zLiberaDispositivo()
        Try
            mCajonAutomatico.DataEventEnabled = False
            If mCajonAutomatico.DeviceEnabled Then mCajonAutomatico.DeviceEnabled = False
            If mCajonAutomatico.Claimed Then mCajonAutomatico.ReleaseDevice()
            If mCajonAutomatico.State <> ControlState.Closed Then mCajonAutomatico.Close()
            zReseteaError()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns only once State leaves Busy, pumping messages so the user interface keeps repainting
    ''' meanwhile.
    ''' </summary>
    Private Sub zEsperaFinalizarOperacion()
        Do While mCajonAutomatico.State = ControlState.Busy
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Sends RESET only when the control reports the Error state, then waits for that command to
    ''' finish.
    ''' </summary>
    Private Sub zReseteaError()
        Try
            If mCajonAutomatico.State = ControlState.Error Then
                mCajonAutomatico.DirectIO(cmdDirectIO.RESET, 0, txtPortSettings)
                zEsperaFinalizarOperacion()
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
