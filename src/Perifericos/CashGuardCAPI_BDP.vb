' Wraps the cglogics.dll cash-handling library for a point of sale. The native entry points are
' imported directly, the CG_ wrappers turn each native Short result into a translated error string
' (empty on success), and Pagar, CobroIniciar and CobroFinalizar drive payments and collections on
' top of them. Native callbacks registered by CG_Init update the shared fields _ActualStatus,
' _ActualMode, _TotalIntroducido, _ErrorActivo and the per-denomination warning slots, then
' re-raise them as .NET events. The transactional methods poll _ActualStatus in sleep loops to
' wait out the Busy state. _EstadoBDP stops a new payment or collection from starting while
' another is marked as running.
Imports System.Runtime.InteropServices

Public Class CashGuardCAPI_BDP

    ' NOTA: Cuando se estén depurando las llamadas a la CAPI de CashGuard debe activarse el parámetro LogProfundo para evitar colapsamientos y el creciemiento desmesurado del archivo de log.
    Public Shared LogProfundo As Boolean = False


#Region "DELEGATES---------------------------------------------------------------------------------------------"

#Region "Delegate declarations"
    ''' <summary>
    ''' Callback signatures the native library invokes; the Cdecl attribute makes the marshalled
    ''' function pointers use the C calling convention, which has to match how cglogics.dll calls
    ''' them.
    ''' </summary>
    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Public Delegate Sub CgStatusCallDelegate(amount As Integer, status As Short, mode As Short)

    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Public Delegate Sub CgErrorCallDelegate(errorCode As Integer, errorText As String, extInfo As String)

    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Public Delegate Sub CgLevelWarningCallDelegate(warningType As Short, denomination As Integer, numberOf As Short, typeString As String, denominationString As String, warningMessage As String, extInfo As String)

    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Public Delegate Sub CgCashSessionCallDelegate(infoType As Short, amount As Integer, extInfo As String)
#End Region


#End Region


#Region "DLL IMPORTS------------------------------------------------------------------------------------------"

    ''' <summary>
    ''' Each import returns a Short result code that the wrappers treat as success when it is 0, and
    ''' fills the StringBuilder passed as message with native text up to the builder's capacity.
    ''' This one hands over all four callbacks in a single call.
    ''' </summary>
    <DllImportAttribute("cglogics.dll", EntryPoint:="registerEvents3CG")>
    Public Shared Function registerEvents3CG(status As CgStatusCallDelegate, [error] As CgErrorCallDelegate, levelWarning As CgLevelWarningCallDelegate, cashSession As CgCashSessionCallDelegate, message As System.Text.StringBuilder) As Short
    End Function

    ''' <summary>
    ''' portSettings carries the serial port description that CG_Init builds from the port number.
    ''' </summary>
    <DllImportAttribute("cglogics.dll", EntryPoint:="initCG")>
    Public Shared Function initCG(portSettings As String, initSettings As String, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="exitCG")>
    Public Shared Function exitCG(message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="loginStrCG")>
    Public Shared Function loginStrCG(cashRegId As String, cashierId As String, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="logoutCG")>
    Public Shared Function logoutCG(message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="isOpenCG")>
    Public Shared Function isOpenCG(ByRef open As Integer, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="infoCG")>
    Public Shared Function infoCG(ByRef level As Integer, commands As System.Text.StringBuilder, master As System.Text.StringBuilder, info As System.Text.StringBuilder, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="changeSettingsCG")>
    Public Shared Function changeSettingsCG(initSettings As String, durationType As Short, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="changeCG")>
    Public Shared Function changeCG(message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="regretCG")>
    Public Shared Function regretCG(regretType As Short, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="resetCG")>
    Public Shared Function resetCG(message As System.Text.StringBuilder) As Short
    End Function

    ''' <summary>
    ''' Parameters declared ByRef Integer, such as amountRest here, are written back by the native
    ''' call into the caller's variable.
    ''' </summary>
    <DllImportAttribute("cglogics.dll", EntryPoint:="askPayout2CG")>
    Public Shared Function askPayout2CG(amountAskPay As Integer, ByRef amountRest As Integer, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="payout2CG")>
    Public Shared Function payout2CG(amountDispense As Integer, amountDeposit As Integer, transactId As String, ByRef amountRest As Integer, message As System.Text.StringBuilder) As Short
    End Function

    ''' <summary>
    ''' amountDue is signed: Pagar passes a negated value while CobroFinalizar passes a positive
    ''' one, and amountRest reports what is left over.
    ''' </summary>
    <DllImportAttribute("cglogics.dll", EntryPoint:="amountDueCG")>
    Public Shared Function amountDueCG(amountDue As Integer, transactId As String, ByRef amountRest As Integer, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="enablePayinCG")>
    Public Shared Function enablePayinCG(message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="disablePayinCG")>
    Public Shared Function disablePayinCG(message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="depositCG")>
    Public Shared Function depositCG(transactId As String, message As System.Text.StringBuilder) As Short
    End Function

    <DllImportAttribute("cglogics.dll", EntryPoint:="dispenseCG")>
    Public Shared Function dispenseCG(amountDispense As Integer, transactId As String, ByRef amountRest As Integer, message As System.Text.StringBuilder) As Short
    End Function
#End Region


#Region "CONSTRUCTORES Y FUNCIONES------------------------------------------------------------------------------"

    ''' <summary>
    ''' Transaction guard: Pagar and CobroIniciar refuse to start unless it is Reposo, and every
    ''' path through CobroFinalizar, and through Pagar past its guard, sets it back to Reposo.
    ''' </summary>
    Private _EstadoBDP As EstadoBDP

    ''' <summary>
    ''' Starts with Unknown status and mode, no active error, a zero total and empty warnings; no
    ''' native call is made here.
    ''' </summary>
    Public Sub New()
        _InicializarVariables()
    End Sub


    ''' <summary>
    ''' Pagar el valor solicitado
    ''' </summary>
    ''' <param name="ValorEntero">ValorEntero a pagar en céntimos</param>
    Public Function Pagar(ValorEntero As Integer) As String
        Dim ReturnMessage As String = ""
        Dim amountRest As Integer
        Dim returnValue As Short
        ' Cleared first so MensajeErrorPago reflects only this call; the early return below leaves
        ' it at 0.
        _ErrorPagoInterno = 0
        ' Refuses to overlap another transaction without touching _EstadoBDP, so the running one
        ' keeps its state.
        If _EstadoBDP <> EstadoBDP.Reposo Then Return Traducs.Traducs.Traduc(19416) 'Ya hay una transacción activa
        Try
            _EstadoBDP = EstadoBDP.Pagando
            ' Waits up to about 1000 seconds (10001 sleeps of 100 ms) for the device to leave
            ' Busy, then proceeds even if it is still busy.
            _EsperarMientrasOcupado()
            ' The payout is requested as a negative amount due; for example Pagar(500) sends -500.
            ' The native result code is kept so MensajeErrorPago can translate it later.
            ReturnMessage = CG_AmountDue(-ValorEntero, "", amountRest, returnValue)
            _ErrorPagoInterno = returnValue
        Catch ex As Exception
            LogAdd("Excepción Pagar: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        ' Reached after both success and exception, returning the guard to idle.
        _EstadoBDP = EstadoBDP.Reposo
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Opens a collection without calling the device: it only checks the guard, waits out Busy and
    ''' switches _EstadoBDP to Cobrando. The money is settled later by CobroFinalizar.
    ''' </summary>
    Public Function CobroIniciar() As String
        Dim ReturnMessage As String = ""

        LogAdd("CobroIniciar-start", False)

        If _EstadoBDP <> EstadoBDP.Reposo Then
            LogAdd("CobroIniciar-end:" & Traducs.Traducs.Traduc(19416), True)
            Return Traducs.Traducs.Traduc(19416) 'Ya hay una transacción activa
        End If

        ' Waits at most about 10 seconds (101 sleeps of 100 ms); if the device is still Busy it
        ' returns the busy text and leaves the state at Reposo.
        Dim ErrorResult As String = _EsperarMientrasOcupado2()
        If ErrorResult <> "" Then
            LogAdd("CobroIniciar-end:" & ErrorResult, True)
            Return ErrorResult
        End If

        _EstadoBDP = EstadoBDP.Cobrando 'En modo ON, dejamos el estado en Cobrando (modo OFF no hace nada)

        ' The Integer is converted to Boolean, so any non-zero total replays the last stored
        ' status through EventoStatus, letting the client show money inserted before the
        ' collection opened.
        If _TotalIntroducido Then 'Si hay algún evento de actualización de estado registrado, lo enviamos al cliente para que actualice el valor acumulado.
            onStatus(_TotalIntroducido, _ActualStatus, _ActualMode)
        End If

        LogAdd("CobroIniciar-end:" & ReturnMessage, False)

        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Settles the collection opened by CobroIniciar. It has no Reposo guard of its own and always
    ''' ends with _EstadoBDP at Reposo, including when the busy wait fails. CambioNoPagado returns
    ''' the change the device could not dispense; TotalDineroEntrado is only written on completion
    ''' or cancellation, otherwise it keeps the caller's value.
    ''' </summary>
    Public Function CobroFinalizar(ValorEntero As Integer, Cancelar As Boolean, ByRef CambioNoPagado As Integer, ByRef TotalDineroEntrado As Integer) As String
        Dim ReturnMessage As String = ""
        Dim returnValue As Short = 0

        LogAdd("CobroFinalizar-start", False)

        Dim ErrorResult As String = _EsperarMientrasOcupado2()
        If ErrorResult <> "" Then
            LogAdd("CobroFinalizar-end:" & ErrorResult, True)
            _EstadoBDP = EstadoBDP.Reposo
            Return ErrorResult
        End If

        Try
            ' Zeroed up front so an exception thrown before the native call writes it reports no
            ' unpaid change.
            CambioNoPagado = 0
            If Cancelar = False Then
                ' First settlement at the exact amount; any remainder the device could not pay out
                ' comes back in CambioNoPagado.
                ReturnMessage = CG_AmountDue(ValorEntero, "", CambioNoPagado, returnValue)
                If ReturnMessage <> "" Then
                    LogAdd("CobroFinalizar-end  [Error AmountDue1]:" & ReturnMessage, True)
                    _EstadoBDP = EstadoBDP.Reposo
                    Return ReturnMessage
                End If

                ' When change is left unpaid, the amount due is raised by that remainder and sent
                ' again. For example ValorEntero 1000 with CambioNoPagado 200 sends 1200; the
                ' second remainder in amountRest2 is discarded and CambioNoPagado keeps the first
                ' one.
                If CambioNoPagado > 0 Then
                    LogAdd("Cambio no pagado: " & CStr(CambioNoPagado))
                    Dim ValorPago1 = ValorEntero + CambioNoPagado
                    Dim amountRest2 As Integer
                    ReturnMessage = CG_AmountDue(ValorPago1, "", amountRest2, returnValue)

                    If ReturnMessage <> "" Then
                        LogAdd("CobroFinalizar-end  [Error AmountDue2]:" & ReturnMessage, True)
                        _EstadoBDP = EstadoBDP.Reposo
                        Return ReturnMessage
                    End If
                End If

                ' returnValue holds the code from the last AmountDue call made, so when a second
                ' call ran, only its code decides this.
                If returnValue = 4 Then 'Pago completado: Inicializamos los valores para ocultar el saldo pendiente de pago
                    TotalDineroEntrado = 0
                    CambioNoPagado = 0
                End If
            Else
                ' The regret result is copied into ReturnMessage, so a failed cancellation
                ' returns its error text.
                ReturnMessage = CG_Regret(1)
                ' The cancelled collection's total is cleared for the caller whether or not the
                ' regret call succeeded.
                TotalDineroEntrado = 0
            End If
        Catch ex As Exception
            LogAdd("Excepción CobroFinalizar: " & ex.Message, True)
            ' An exception becomes the returned text, and the state is still reset below.
            ReturnMessage = ex.Message
        End Try

        _EstadoBDP = EstadoBDP.Reposo
        LogAdd("CobroFinalizar-end", False)

        Return ReturnMessage
    End Function

#End Region


#Region "FUNCIONES PÚBLICAS------------------------------------------------------------------------------------"

    ''' <summary>
    ''' Inicia o para los dispositivos. 
    ''' </summary>
    ''' <param name="b">TRUE para iniciar los dispositivos; FALSE para pararlos.</param>
    Public Function Habilitar(b As Boolean) As String
        Dim ReturnMessage As String = ""
        If b Then
            ' Resetting local state before login also sets _ErrorActivo to -1 and _EstadoBDP to
            ' Reposo, so any Pagando or Cobrando guard is released.
            _InicializarVariables()
            ReturnMessage = CG_Login()
        Else
            ReturnMessage = CG_Logout()
        End If
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Reinicia el periférico después de un error.
    ''' Habilita primero la aplicación para que en caso de desconexión accidental se desbloquee si es posible
    ''' </summary>
    Public Function Reiniciar() As String
        If _ErrorActivo = 0 Then 'El error es recuperable. Lo intentamos primero con el propio LOGOUT/LOGIN
            ' Logs out and back in; the messages from both calls are ignored, and only the reset
            ' result below is returned.
            Habilitar(False)
            Habilitar(True)
        ElseIf _ActualMode = CG_MODE.LoggedOut Then 'Para cualquier otro error salvo Warning, el reseteo lo tenemos que hacer en modo LOG-IN
            ' Logs in only when the last status reported LoggedOut; otherwise the reset runs in
            ' the current mode.
            Habilitar(True)
        End If
        Return CG_Reset() 'Chequeamos o solucionamos los errores
    End Function


    ''' <summary>
    ''' Expulsa dinero intrducido previamente (> 0 ).
    ''' </summary>
    ''' <returns>Error string o nothing</returns>
    Public Function ExpulsarDineroIntroducido() As String
        Dim ReturnMessage = CG_Regret(1) 'Cancela e inicia la devolución. Cuando se acabe limpia los esatdos de avisos y errores activos.

        ' Waits up to about 1.1 seconds for the device to report Busy first; without this the
        ' following loop could exit at once, before the regret has started, and return while money
        ' is still moving.
        _EsperarHastaOcupado()
        _EsperarMientrasOcupado()

        Return ReturnMessage
    End Function

    ''' <summary>
    ''' Cambio en billetes del dinero recibido (pago vuelta)
    ''' </summary>
    ''' <returns>Error string o nothing</returns>
    Public Function CambioDirecto() As String
        ' Same pattern as ExpulsarDineroIntroducido: send the request, wait to see Busy, then wait
        ' for it to clear.
        Dim ReturnMessage = CG_Change()

        _EsperarHastaOcupado()
        _EsperarMientrasOcupado()

        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Libera el dispositivo. No funcionará hasta que no se vuelva a arrancar 
    ''' </summary>
    Public Sub LiberarDispositivo()
        ' Logs out before releasing the library; the messages returned by both calls are
        ' discarded.
        Habilitar(False)
        CG_Exit()
    End Sub

    Private Sub _InicializarVariables()
        _ActualStatus = CG_STATUS.Unknown
        _ActualMode = CG_MODE.Unknown

        ' -1 is the no-error marker: MensajeErrorActivo returns an empty string for it, while 0 is
        ' a real error code.
        _ErrorActivo = -1
        _TotalIntroducido = 0
        _AvisosInicializar()
        _EstadoBDP = EstadoBDP.Reposo
    End Sub


    ''' <summary>
    ''' Polls _ActualStatus every 100 ms; because the condition uses &lt;=, up to MaxIteraciones + 1
    ''' sleeps run, about 1000 seconds by default. DoEvents keeps the UI message loop running during
    ''' the wait, and a timeout returns silently.
    ''' </summary>
    Private Sub _EsperarMientrasOcupado(Optional MaxIteraciones As Integer = 10000)
        Dim Iteraciones As Integer
        While _ActualStatus = CG_STATUS.Busy And Iteraciones <= MaxIteraciones
            Threading.Thread.Sleep(100)
            System.Windows.Forms.Application.DoEvents()
            Iteraciones += 1
        End While
    End Sub

    ''' <summary>
    ''' Same loop with a default of 100, about 10 seconds at most, but a timeout is reported as an
    ''' error string instead of being ignored.
    ''' </summary>
    Private Function _EsperarMientrasOcupado2(Optional MaxIteraciones As Integer = 100) As String
        Dim Iteraciones As Integer
        While _ActualStatus = CG_STATUS.Busy And Iteraciones <= MaxIteraciones
            Threading.Thread.Sleep(100)
            System.Windows.Forms.Application.DoEvents()
            Iteraciones += 1
        End While

        If _ActualStatus = CG_STATUS.Busy Then
            Return "ERROR: CAJÓN OCUPADO"
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Inverse wait: returns as soon as Busy appears or after about 1.1 seconds (11 sleeps),
    ''' whichever comes first, without reporting which.
    ''' </summary>
    Private Sub _EsperarHastaOcupado(Optional MaxIteraciones As Integer = 10)
        Dim Iteraciones As Integer
        While _ActualStatus <> CG_STATUS.Busy And Iteraciones <= MaxIteraciones
            Threading.Thread.Sleep(100)
            System.Windows.Forms.Application.DoEvents()
            Iteraciones += 1
        End While
    End Sub


#End Region

#Region "FUNCIONES PRIVADAS------------------------------------------------------------------------------------"
    ''' <summary>
    ''' Regsitra los manejadores de eventos con la CAPI de CashGuard
    ''' </summary>
    ''' <returns></returns>
    Private Function EventosRegistrar() As String
        Dim ReturnMessage As String
        Try
            ' The delegates are stored in fields rather than locals so the garbage collector
            ' cannot reclaim them while the native library still holds their function pointers.
            DelegateStatus = New CgStatusCallDelegate(AddressOf CGCApiCGStatusEvent)
            DelegateError = New CgErrorCallDelegate(AddressOf CGCApiCGErrorEvent)
            DelegateLevelWarning = New CgLevelWarningCallDelegate(AddressOf CGCApiCGLevelWarningEvent)
            DelegateCashSession = New CgCashSessionCallDelegate(AddressOf CGCApiCGCashSessionEvent)
            ' 256-character buffer that receives the native message text.
            Dim message As New System.Text.StringBuilder(256)
            Dim returnValue As Short
            returnValue = registerEvents3CG(DelegateStatus, DelegateError, DelegateLevelWarning, DelegateCashSession, message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción EventosRegistrar: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function

    '' DELEGADOS PARA AÑADIR EN REGISTER EVENTS 

#Region "DELEGATES---------------------------------------------------------------------------------------------"
    ''' <summary>
    ''' Keep the callback delegates reachable for the object's lifetime; EventosRegistrar replaces
    ''' them each time it runs.
    ''' </summary>
    Private DelegateStatus As CgStatusCallDelegate
    Private DelegateError As CgErrorCallDelegate
    Private DelegateLevelWarning As CgLevelWarningCallDelegate
    Private DelegateCashSession As CgCashSessionCallDelegate
#End Region

#Region "MANEJADORES DE EVENTOS"
    ''' <summary>
    ''' Status callback: mirrors the native codes into the shared fields read by the wait loops and
    ''' the public properties.
    ''' </summary>
    Private Sub CGCApiCGStatusEvent(amount As Integer, status As Short, mode As Short)
        LogAdd(String.Format("[StatusEvent]  status={0}  mode={1}  amount={2}", status, mode, amount))
        _ActualStatus = _GetCashGuardStatus(status)
        _ActualMode = _GetCashGuardMode(mode)
        ' Stored as the running inserted total, which CobroIniciar later replays to the client.
        _TotalIntroducido = amount

        If _ActualStatus <> CG_STATUS.xError Then _ErrorActivo = -1 'Si no hay error inicializamos el valor, así nos aseguramos de que se actualiza el mensaje de aviso tras finalizar una dispensación que originó un error.
        onStatus(amount, _ActualStatus, _ActualMode) 'Elevamos el evento
    End Sub


    Private Sub CGCApiCGErrorEvent(errorCode As Integer, errorText As String, extInfo As String)
        ' Kept for MensajeErrorActivo and Reiniciar; a later status event that is not an error
        ' resets it to -1.
        _ErrorActivo = errorCode
        onError(errorCode, errorText, extInfo) 'Elevamos el evento
    End Sub


    Private Sub CGCApiCGLevelWarningEvent(warningType As Short, denomination As Integer, numberOf As Short, typeString As String, denominationString As String, warningMessage As String, extInfo As String)
        ' The warning text is stored in its denomination slot before the event is raised, so a
        ' handler reading MensajesAviso already sees it.
        _AvisosActivar(denomination, warningType, numberOf, denominationString) 'Elevamos el evento
        onLevelWarning(warningType, denomination, numberOf, typeString, denominationString, warningMessage, extInfo)
    End Sub


    Private Sub CGCApiCGCashSessionEvent(infoType As Short, amount As Integer, extInfo As String)
        onCashSession(infoType, amount, extInfo) 'Elevamos el evento
    End Sub
#End Region

#Region "METODOS EVENTOS"
    ''' <summary>
    ''' Public events re-raised from the native callbacks; status and mode arrive already mapped to
    ''' the enums.
    ''' </summary>
    Public Event EventoStatus(amount As Integer, status As CG_STATUS, mode As CG_MODE)
    Public Event EventoError(errorCode As Integer, errorText As String, extInfo As String)
    Public Event EventoLevelWarning(warningType As Short, denomination As Integer, numberOf As Short, typeString As String, denominationString As String, warningMessage As String, extInfo As String)
    Public Event EventoCashSession(infoType As Short, amount As Integer, extInfo As String)

    ''' <summary>
    ''' Overridable so a derived class can intercept a notification before raising it, or instead of
    ''' raising it.
    ''' </summary>
    Protected Overridable Sub onStatus(amount As Integer, status As CG_STATUS, mode As CG_MODE)
        RaiseEvent EventoStatus(amount, status, mode)
    End Sub

    Protected Overridable Sub onError(errorCode As Integer, errorText As String, extInfo As String)
        RaiseEvent EventoError(errorCode, errorText, extInfo)
    End Sub

    Protected Overridable Sub onLevelWarning(warningType As Short, denomination As Integer, numberOf As Short, typeString As String, denominationString As String, warningMessage As String, extInfo As String)
        RaiseEvent EventoLevelWarning(warningType, denomination, numberOf, typeString, denominationString, warningMessage, extInfo)
    End Sub

    Protected Overridable Sub onCashSession(infoType As Short, amount As Integer, extInfo As String)
        RaiseEvent EventoCashSession(infoType, amount, extInfo)
    End Sub

#End Region

#Region "METODOS AUXILIARES PRIVADOS EVENTOS"
    ''' <summary>
    ''' Last status from the status callback; the wait loops poll it, so it only changes while
    ''' callbacks are being delivered.
    ''' </summary>
    Private _ActualStatus As CG_STATUS
    Public ReadOnly Property ActualStatus() As CG_STATUS
        Get
            Return _ActualStatus
        End Get
    End Property

    ''' <summary>
    ''' Maps native status codes 0 to 3 onto the enum; any other code, for example 7, becomes
    ''' Unknown, which the wait loops treat as not busy.
    ''' </summary>
    Private Function _GetCashGuardStatus(value As Integer) As CG_STATUS
        Select Case value
            Case 0 : Return CG_STATUS.OK
            Case 1 : Return CG_STATUS.Busy
            Case 2 : Return CG_STATUS.xError
            Case 3 : Return CG_STATUS.PayinDisabled
            Case Else : Return CG_STATUS.Unknown
        End Select
    End Function


    Private _ActualMode As CG_MODE
    Public ReadOnly Property ActualMode() As CG_MODE
        Get
            Return _ActualMode
        End Get
    End Property

    ''' <summary>
    ''' Same mapping for mode codes 0 to 2; anything else becomes Unknown.
    ''' </summary>
    Private Function _GetCashGuardMode(value As Integer) As CG_MODE
        Select Case value
            Case 0 : Return CG_MODE.LoggedOut
            Case 1 : Return CG_MODE.LoggedIn
            Case 2 : Return CG_MODE.BackOffice
            Case Else : Return CG_MODE.Unknown
        End Select
    End Function


    Private _TotalIntroducido As Integer
    Public ReadOnly Property TotalIntroducido() As Integer
        Get
            Return _TotalIntroducido
        End Get
    End Property


    Private _ErrorPagoInterno As Integer

    ''' <summary>
    ''' Translates the raw native code stored by Pagar. 0 gives an empty string, 9 gives its own
    ''' text, and any other code gives the generic payment error.
    ''' </summary>
    Public Function MensajeErrorPago() As String
        Select Case _ErrorPagoInterno
            Case 0 : Return ""
            Case 9 : Return Traducs.Traducs.Traduc(19417) ' "Dispositivo bloqueado"
            Case Else : Return Traducs.Traducs.Traduc(19418) '"Error imposible pagar" 
        End Select
    End Function


    ''' <summary>
    ''' Code from the last error callback, or -1 when none is active.
    ''' </summary>
    Private _ErrorActivo As Integer


    ''' <summary>
    ''' Translates _ErrorActivo into text. Ranges such as 11 To 17 share one text, and codes
    ''' matching no case, such as 3, 7, 20, 55 or 96, fall to the generic message formatted with the
    ''' number itself.
    ''' </summary>
    Public Function MensajeErrorActivo() As String 'Esta modelocada al devuelto por cggErrorEvent
        Select Case _ErrorActivo
            Case -1 : Return ""
            Case 0 : Return Traducs.Traducs.Traduc(19419) '"Error operador"
            Case 1 : Return Traducs.Traducs.Traduc(19420) '"Error interno acceptor"
            Case 2 : Return Traducs.Traducs.Traduc(19421) 'Error lector código barras"
            Case 4 : Return Traducs.Traducs.Traduc(19422) '"Error corrupción de dispositivos"
            Case 5 : Return Traducs.Traducs.Traduc(19423) '"Sensor fuego"
            Case 6 : Return Traducs.Traducs.Traduc(19424) '"Sensor güido"
            Case 8 : Return Traducs.Traducs.Traduc(19425) '"Se está borrando la aplicación de servidor. Por favor, vuelva más tarde para aceptar."
            Case 9 : Return Traducs.Traducs.Traduc(19426) '"Devolución denegada"
            Case 10 : Return String.Format(Traducs.Traducs.Traduc(19427), "CashGuard") '"Error comunicaciones {0}"
            Case 11 To 17 : Return String.Format(Traducs.Traducs.Traduc(19428), "CashGuard") ' "Configuración {0} velocidad demaciado {1:0} lento
            Case 18 : Return Traducs.Traducs.Traduc(19429) '"No hay comunicación con el disp. externo"
            Case 19 : Return Traducs.Traducs.Traduc(19430) '"Imposible reconocer disp. externo"
            Case 21 To 29 : Return Traducs.Traducs.Traduc(19431) ' "Error local (intentar reinicio)"
            Case 41 To 49 : Return Traducs.Traducs.Traduc(19432) '"Error local (intentar reinicio)"
            Case 50 : Return Traducs.Traducs.Traduc(19433) '"Error Formato ini"
            Case 51 : Return String.Format(Traducs.Traducs.Traduc(19434), "CashGuard Azul") ' "Error Aplicación {0}"
            Case 52 : Return Traducs.Traducs.Traduc(19435) '"Error motores EZB"
            Case 53 : Return Traducs.Traducs.Traduc(19436) '"Error Acceptor"
            Case 54 : Return Traducs.Traducs.Traduc(19437) '"Error de Aplicación de Servidor"
            Case 56 : Return Traducs.Traducs.Traduc(19438) '"Error Config Time. Chequee las opciones Config-Time."
            Case 57 : Return Traducs.Traducs.Traduc(19439) '"Los ficheros de datos han sido borrados. Reinicie la aplicación para cargar los inicializaciones."
            Case 58 : Return String.Format(Traducs.Traducs.Traduc(19440), "cc Talk") ' "La devolución no está soportada en {0-Protocol}."
            Case 60 : Return Traducs.Traducs.Traduc(19441) '"Reniciando un sistema. Por favor espere"
            Case 61 : Return String.Format(Traducs.Traducs.Traduc(19442), "CashGuard y BO") ' "Hay demaciadas conexiones de {0}. Cierre alguna de las estaciones de {1}."
            Case 62 : Return Traducs.Traducs.Traduc(19443)  '"Se requiere otro componente de Software. Por favor contacte con el Servicio de Proveedores."
            Case 63 : Return Traducs.Traducs.Traduc(19444)  '"Cargador flash necesario para actualizar el hardware. Reinica la aplicación. Por favor contacte con el Servicio de Proveedores."
            Case 64 : Return Traducs.Traducs.Traduc(19445)  '"No es posible devolver dinero cuándo un cajón de dinero está abierto."
            Case 65 : Return Traducs.Traducs.Traduc(19446)  '"No es posible devolver dinero cuándo otro dispositivo está ocupado (ej. Dispositivo de Pago)."
            Case 66 : Return Traducs.Traducs.Traduc(19447)  '"No es posible devolver dinero debido a que existen pérdidas en el circuito hidráulico."
            Case 67 : Return Traducs.Traducs.Traduc(19448)  '"No hay suficiente memoria para realizar la transacción seleccionada"
            Case 68 : Return Traducs.Traducs.Traduc(19449)  '"No es posible devolver dinero debido a un error de comunicaciones del cashbox"
            Case 69 : Return Traducs.Traducs.Traduc(19450)  '"No es posible hacer el pago solicitado."
            Case 81 To 95 : Return Traducs.Traducs.Traduc(19451) '"Error en el CashBox o CashModule"
            Case Else : Return String.Format(Traducs.Traducs.Traduc(19452), _ErrorActivo) 'Error inesperado {0}. Contacte con el Servicio de Proveedores.
        End Select
    End Function


    ''' <summary>
    ''' Sixteen slots, indices 0 to 15: slot 0 collects warnings for denominations that
    ''' _AvisosIndice does not recognise, and 1 to 15 hold one message per known denomination, so a
    ''' new warning for a denomination replaces the previous one.
    ''' </summary>
    Private _MensajesAviso(15) As String
    ''' <summary>
    ''' Joins the non-empty slots in index order, separated by CrLf; returns an empty string when
    ''' there are no warnings.
    ''' </summary>
    Public Function MensajesAviso() As String 'onLevelWarning
        Dim ReturnMessage As String = ""
        For Indice = 0 To _MensajesAviso.GetUpperBound(0)
            If _MensajesAviso(Indice) <> "" Then
                If ReturnMessage = "" Then
                    ReturnMessage = _MensajesAviso(Indice)
                Else
                    ReturnMessage &= vbCrLf & _MensajesAviso(Indice)
                End If
            End If
        Next
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Called on initialisation and before login, regret, amount due, payout and change, so the
    ''' warnings shown belong to the latest of those operations.
    ''' </summary>
    Private Sub _AvisosInicializar()
        For Indice = 0 To _MensajesAviso.GetUpperBound(0)
            _MensajesAviso(Indice) = ""
        Next
    End Sub


    ''' <summary>
    ''' A warningType outside 1 to 4 leaves the text empty, which clears that denomination's slot
    ''' rather than adding a message.
    ''' </summary>
    Private Sub _AvisosActivar(Denominacion As Integer, warningType As Short, numberOf As Short, denominationString As String)
        Dim ReturnMessage As String = ""
        Select Case warningType
            Case 1 : ReturnMessage = String.Format(Traducs.Traducs.Traduc(19482), denominationString) 'No es posible dispensar el valor {0}. Se prevee mandar a reciclar.
            Case 2 : ReturnMessage = String.Format(Traducs.Traducs.Traduc(19483), denominationString, numberOf) '"Predicción de reciclaje del valor {0}. Quedan {1} elementos"
            Case 3 : ReturnMessage = String.Format(Traducs.Traducs.Traduc(19484), denominationString) '"No es posible dispensar el valor {0}. Sin elementos disponibles."
            Case 4 : ReturnMessage = String.Format(Traducs.Traducs.Traduc(19485), denominationString) '"Error de comunicación en el {0}. Compruebe el estado del Cashbox respectivo."
        End Select
        _MensajesAviso(_AvisosIndice(Denominacion)) = ReturnMessage
    End Sub


    ''' <summary>
    ''' Maps a denomination value to its slot; for example 500 goes to 9, and an unlisted value such
    ''' as 25 goes to 0.
    ''' </summary>
    Private Function _AvisosIndice(Denominacion As Integer) As Integer
        Select Case Denominacion
            Case 1 : Return 1
            Case 2 : Return 2
            Case 5 : Return 3
            Case 10 : Return 4
            Case 20 : Return 5
            Case 50 : Return 6
            Case 100 : Return 7
            Case 200 : Return 8
            Case 500 : Return 9
            Case 1000 : Return 10
            Case 2000 : Return 11
            Case 5000 : Return 12
            Case 10000 : Return 13
            Case 20000 : Return 14
            Case 50000 : Return 15
            Case Else : Return 0
        End Select
    End Function

#End Region

#End Region


#Region "FUNCIONES PÚBLICAS------------------------------------------------------------------------------------"

#Region "CG API"
    Public Function CG_Init(Port As Integer) As String
        Dim ReturnMessage As String
        Try
            ' Callbacks are registered before initCG so events raised during initialisation
            ' reach the handlers. A registration error is returned without initialising.
            ReturnMessage = EventosRegistrar()
            If ReturnMessage <> "" Then Return ReturnMessage
            ' For example, Port 3 gives Type:RS232;Name:COM3.
            Dim Settings = "Type:RS232;Name:COM" & Port
            Dim initSettings As String = ""
            Dim message As New System.Text.StringBuilder(256)
            Dim returnValue As Short
            returnValue = initCG(Settings, initSettings, message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Init: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    Public Function CG_Exit() As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            Dim returnValue As Short
            returnValue = exitCG(message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Exit: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Default identifiers are used when the caller gives none; warnings are cleared before logging
    ''' in.
    ''' </summary>
    Public Function CG_Login(Optional cashRegId As String = "BDP", Optional cashierId As String = "1") As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            _AvisosInicializar()
            Dim returnValue As Short
            returnValue = loginStrCG(cashRegId, cashierId, message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Login: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    Public Function CG_Logout() As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            Dim returnValue As Short
            returnValue = logoutCG(message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Logout: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    Public Function CG_Reset() As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            Dim returnValue As Short
            returnValue = resetCG(message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Reset: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' regretType is passed through unchanged; this class itself always calls it with 1.
    ''' </summary>
    Public Function CG_Regret(regretType As Short) As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            _AvisosInicializar()
            Dim returnValue As Short
            returnValue = regretCG(regretType, message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Regret: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Exposes the raw native code through returnValue as well as the translated text, so callers
    ''' can test specific codes such as 4. If an exception is thrown, returnValue keeps whatever the
    ''' caller passed in.
    ''' </summary>
    Public Function CG_AmountDue(amountDue As Integer, transactId As String, ByRef amountRest As Integer, ByRef returnValue As Short) As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            _AvisosInicializar()

            returnValue = amountDueCG(amountDue, transactId, amountRest, message)

            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_AmountDue: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' Unlike the other money requests, this one does not clear the warning slots.
    ''' </summary>
    Public Function CG_AskPayout(amountAskPay As Integer, ByRef amountRest As Integer) As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            Dim returnValue As Short
            returnValue = askPayout2CG(amountAskPay, amountRest, message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_AskPayout: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function

    Public Function CG_Payout(amountDispense As Integer, amountDeposit As Integer, transactId As String, ByRef amountRest As Integer) As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            _AvisosInicializar()
            Dim returnValue As Short
            returnValue = payout2CG(amountDispense, amountDeposit, transactId, amountRest, message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Payout: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function

    Public Function CG_Change() As String
        Dim ReturnMessage As String
        Try
            Dim message As New System.Text.StringBuilder(256)
            _AvisosInicializar()
            Dim returnValue As Short
            returnValue = changeCG(message)
            ReturnMessage = _ComponerCadenaError(returnValue, message.ToString())
        Catch ex As Exception
            LogAdd("Excepción CG_Change: " & ex.Message, True)
            ReturnMessage = ex.Message
        End Try
        Return ReturnMessage
    End Function


    ''' <summary>
    ''' These lowercase Subs overload the imports of the same name; the inner call resolves to the
    ''' native function because its argument list matches that overload. They hand back the raw
    ''' return code and the native message untranslated, unlike the CG_ wrappers, and leave
    ''' returnValue untouched on an exception.
    ''' </summary>
    Public Sub isOpenCG(ByRef open As Integer, ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = isOpenCG(open, message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción IsOpenCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' level goes to the native call by reference, so it can come back changed; each text output is
    ''' read from its own 256-character buffer.
    ''' </summary>
    Public Sub infoCG(ByRef level As Integer, ByRef commands As String, ByRef master As String, ByRef info As String, ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim commandsString As New System.Text.StringBuilder(256)
            Dim masterString As New System.Text.StringBuilder(256)
            Dim infoString As New System.Text.StringBuilder(256)
            Dim message As New System.Text.StringBuilder(256)
            returnValue = infoCG(level, commandsString, masterString, infoString, message)
            commands = commandsString.ToString()
            master = masterString.ToString()
            info = infoString.ToString()
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción InfoCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    Public Sub changeSettingsCG(initSettings As String, durationType As Short, ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = changeSettingsCG(initSettings, durationType, message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción ChangeSettingsCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    Public Sub changeCG(ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = changeCG(message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción ChangeCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    Public Sub enablePayinCG(ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = enablePayinCG(message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción EnablePayinCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    Public Sub disablePayinCG(ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = disablePayinCG(message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción DisablePayinCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    Public Sub depositCG(transactId As String, ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = depositCG(transactId, message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción DepositCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    Public Sub dispenseCG(amountDispense As Integer, transactId As String, ByRef amountRest As Integer, ByRef returnValue As Short, ByRef returnMessage As String)
        Try
            Dim message As New System.Text.StringBuilder(256)
            returnValue = dispenseCG(amountDispense, transactId, amountRest, message)
            returnMessage = message.ToString()
        Catch ex As Exception
            LogAdd("Excepción DispenseCG: " & ex.Message, True)
            returnMessage = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Builds the user-facing error for a native result: 0 yields an empty string, codes 1 to 12
    ''' replace the native text with a translation, and any other code keeps the native message.
    ''' Either text is then formatted together with the code, so code 4 yields translation 19504
    ''' filled with 4 and text 19495.
    ''' </summary>
    Private Function _ComponerCadenaError(ErrorValue As Short, ErrorString As String) As String
        If ErrorValue = 0 Then Return "" 'OK

        Select Case ErrorValue
            Case 1 : ErrorString = Traducs.Traducs.Traduc(19492) '"OK"
            Case 2 : ErrorString = Traducs.Traducs.Traduc(19493) '"Abierto correctamente"
            Case 3 : ErrorString = Traducs.Traducs.Traduc(19494) '"Dispositivo desconectado"
            Case 4 : ErrorString = Traducs.Traducs.Traduc(19495) '"Dispositivo ocupado"
            Case 5 : ErrorString = Traducs.Traducs.Traduc(19496) '"Time out"
            Case 6 : ErrorString = Traducs.Traducs.Traduc(19497) '"El operador canceló el pago"
            Case 7 : ErrorString = Traducs.Traducs.Traduc(19498) '"Error comunicaciones"
            Case 8 : ErrorString = Traducs.Traducs.Traduc(19499) '"Error dispositivo"
            Case 9 : ErrorString = Traducs.Traducs.Traduc(19500) '"Dispositivo bloqueado. No se permiten operacioens. Reinicialife el dispositivo para acceder a las órdenes de desbloqueo"
            Case 10 : ErrorString = Traducs.Traducs.Traduc(19501) '"Fallo al vaciar los cargadores"
            Case 11 : ErrorString = Traducs.Traducs.Traduc(19502) '"Cargador abierto"
            Case 12 : ErrorString = Traducs.Traducs.Traduc(19503) '"No es posible realizar el reciclaje del importe solicitado"
        End Select

        Return String.Format(Traducs.Traducs.Traduc(19504), ErrorValue, ErrorString) ' "(#{0}) {1}", 
    End Function
#End Region

#End Region

#Region "CONSTANTES CASHGUARD"
    ' Filtros temporales de variables. Si se habilita desaparecen las definiciones de variables como constantes
#Const VARIABLES_HADA_CONSTANT = 1
#If VARIABLES_HADA_CONSTANT Then
    ''' <summary>
    ''' Values mirror the native status codes, with Unknown for anything unmapped; the #Const above
    ''' is set to 1, so these enums are always compiled.
    ''' </summary>
    Public Enum CG_STATUS
        OK = 0
        Busy = 1
        xError = 2
        PayinDisabled = 3
        Unknown = 4
    End Enum

    Public Enum CG_MODE
        LoggedOut = 0
        LoggedIn = 1
        BackOffice = 2
        Unknown = 3
    End Enum

    ''' <summary>
    ''' Values for the _EstadoBDP guard: idle, paying out and collecting.
    ''' </summary>
    Private Enum EstadoBDP
        Reposo
        Pagando
        Cobrando
    End Enum
#End If

#End Region

#Region "LOGS"
    ''' <summary>
    ''' Writes to the shared peripheral log only when deep logging is on or the caller forces it;
    ''' every exception path in this class forces it.
    ''' </summary>
    Private Sub LogAdd(mensaje As String, Optional ForzarLog As Boolean = False)
        If LogProfundo OrElse ForzarLog Then
            zLogPerifericos.Add(mensaje)
        End If
    End Sub
#End Region

End Class
