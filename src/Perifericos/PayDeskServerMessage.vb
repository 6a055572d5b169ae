' Reads JSON messages from the PayDesk over an authenticated SslStream on a background thread and
' splits the byte stream into messages by counting braces or finding a newline. Each message is
' parsed into long-lived section objects, with flags showing which sections it carried, and status
' codes are turned into cash, inventory and pin pad events plus accumulated error text. A caller
' sending a command first calls MarcarEsperoMensajeRespuesta, then ProcesarMensajeConTimeOut to
' wait for and judge the reply. After that it calls MarcarHeProcesadoMensaje, because the reader
' thread stays parked inside LeerMensajeJSON until then. BucleEscuchaProcesoCanalSSL_Inicializar
' must run before any wait can succeed, since both waits end as soon as the loop flag is False.
Imports System.Net.Security
Imports System.Threading
Imports System.Windows.Forms
Imports Newtonsoft.Json
Imports Traducs.Traducs

Public Class PayDeskServerMessage
    ''' <summary>
    ''' Section objects are created once and reused: each message calls Parse on the same instance,
    ''' so a section missing from a message keeps the values of the last message that carried it.
    ''' </summary>
    Public Status As New PayDeskStatus
    Public Ticket As New PayDeskTicket
    Public Total As New PayDeskTotal
    Public Inventory As New PayDeskInventory
    Public Info As New PayDeskInfo
    Public Recovery As New PayDeskRecovery
    Public Registry As New PayDeskRegistry
    ''' <summary>
    ''' Cleared at the start of every LeerMensajeJSON, so they describe only the latest message;
    ''' ProcesarMensajeConTimeOut checks UpdatedStatus after its wait.
    ''' </summary>
    Public UpdatedStatus As Boolean
    Public UpdatedTicket As Boolean
    Public UpdatedTotal As Boolean
    Public UpdatedInventory As Boolean
    Public UpdatedInfo As Boolean
    Public UpdatedRecovery As Boolean
    Public UpdatedRegistry As Boolean

    ''' <summary>
    ''' Set to True on status MSG454; nothing in this class sets it back to False.
    ''' </summary>
    Public RecicladorBilletesLiberado As Boolean

    ''' <summary>
    ''' Raised from the reader thread by BucleEscuchaProcesoCanalSSL_Autocierre after the stream
    ''' closes or a read throws.
    ''' </summary>
    Public Event ComunicacionCerradaConError()

    ''' <summary>
    ''' Response handshake. False means a caller is waiting for a reply. The reader sets it True
    ''' after parsing, and _HeProcesadoMensaje, set through MarcarHeProcesadoMensaje, releases the
    ''' reader. Because it starts False, the first message parsed also parks the reader.
    ''' </summary>
    Private _HeRecibidoRespuesta As Boolean = False
    Private _HeProcesadoMensaje As Boolean = False

    ''' <summary>
    ''' Written by ProcesarMensajeConTimeOut for an unexpected or missing status; it is only logged,
    ''' never returned.
    ''' </summary>
    Protected _ErrorInterno As String = ""
    ''' <summary>
    ''' Collects every error until MensajeErrorInicializar, while _ErrorComando is also cleared at
    ''' the start of each ProcesarMensajeConTimeOut, so it holds only the current command's errors.
    ''' </summary>
    Protected _ErrorProceso As String = ""

    Protected _ErrorComando As String = ""

    Private CanalAutenticado As SslStream
    ''' <summary>
    ''' Read by the reader loop and by both polling waits; setting it False ends all three.
    ''' </summary>
    Private BucleEscuchaProcesoSSL_Activo As Boolean
    Private HiloBucleEscuchaSSL As Thread
    Private Enum EstadoCanalSSL
        Reposo
        MensajeIniciado
    End Enum
    ''' <summary>
    ''' Last cumulative cash amount, signed: positive for intake, negative for dispense; used to
    ''' turn totals into increments.
    ''' </summary>
    Private UltimaCantidadEntradaSalida As Integer
    ''' <summary>
    ''' Text of the last MSG300 status; GetErrorMsg reports it in place of its own text for MSG311
    ''' to MSG329.
    ''' </summary>
    Private _UltimoMSG300 As String = ""

    ''' <summary>
    ''' Backing stores for the custom events below; handlers are called in the order they were
    ''' added.
    ''' </summary>
    Private EntradaDineroHandlerList As New ArrayList
    Private SalidaDineroHandlerList As New ArrayList
    Private InventoryChangeHandlerList As New ArrayList
    Private InventoryChangeOneDenomHandlerList As New ArrayList
    Private PinPadMessageHandlerList As New ArrayList

    Public Sub New()
        Inicializa()
    End Sub

    ''' <summary>
    ''' Resets only the flags, not the section objects or the error strings.
    ''' </summary>
    Private Sub Inicializa()
        UpdatedStatus = False
        UpdatedTicket = False
        UpdatedTotal = False
        UpdatedInventory = False
        UpdatedInfo = False
        UpdatedRecovery = False
        UpdatedRegistry = False
    End Sub

    ''' <summary>
    ''' Runs on the reader thread with one framed message, which may still carry the leading or
    ''' trailing bytes the framing kept.
    ''' </summary>
    Public Sub LeerMensajeJSON(sIn As String)
        Inicializa()
        sIn = sIn.Trim(ControlChars.Cr, ControlChars.Lf, ControlChars.Tab, " "c)
        HAL_CyteviaPayDesk.Log("MSG: " & sIn)
        Dim oReader As New JsonTextReader(New IO.StringReader(sIn))
        ' Walks the top-level members; each section's Parse reads its own value from the same
        ' reader, so members can come in any order.
        For Each sMember As String In RenverelUtils.JSON_IterarMiembros(oReader, False)
            Select Case sMember
                ' The status code is also mapped through GetErrorMsg, and any resulting text is
                ' appended to both error strings during parsing.
                Case "status" : Status.Parse(oReader) : UpdatedStatus = True : _AddMensajeErrorFromStatus(Status.status)
                Case "ticket" : Ticket.Parse(oReader) : UpdatedTicket = True
                Case "total" : Total.Parse(oReader) : UpdatedTotal = True
                Case "inventory" : Inventory.Parse(oReader) : UpdatedInventory = True
                Case "info" : Info.Parse(oReader) : UpdatedInfo = True
                Case "recovery" : Recovery.Parse(oReader) : UpdatedRecovery = True
                Case "registry" : Registry.Parse(oReader) : UpdatedRegistry = True
                Case "action"
                    ' A cancel action returns at once: later members are not read, no events fire
                    ' and the handshake is skipped, so a waiting caller is not signalled by this
                    ' message.
                    If RenverelUtils.JSON_GetValueString(oReader) = "cancel" Then
                        Return
                    End If
            End Select
        Next
        ' Events are raised only after the whole message is parsed, so handlers see every section
        ' it carried.
        If UpdatedStatus Then
            Select Case Status.status
                Case "MSG300" : _UltimoMSG300 = Status.msg : RaiseEvent onPinPadMessage(Status.msg)
                Case "MSG405", "MSG418"
                    ' The inventory event needs both an MSG405 or MSG418 status and an inventory
                    ' section in the same message.
                    If UpdatedInventory Then RaiseEvent onInventoryChange(Inventory)
                Case "MSG401"
                Case "MSG230"
                    ' amount_cash is handled as a running total: handlers get the total, and
                    ' ProcesaInventarioDiferencial derives the increment.
                    RaiseEvent onEntradaDinero(Status.amount_cash)
                    ProcesaInventarioDiferencial(Status.amount_cash)
                Case "MSG236"
                    RaiseEvent onSalidaDinero(Status.amount_cash_dispense)
                    ' The dispensed total is negated so the differential logic can tell a dispense
                    ' run from an intake run by its sign.
                    ProcesaInventarioDiferencial(-Status.amount_cash_dispense)
                Case "MSG454"
                    RecicladorBilletesLiberado = True
            End Select
        End If
        ' If a caller is waiting, mark the reply as received and block this thread in 10 ms steps.
        ' It resumes when the caller calls MarcarHeProcesadoMensaje, a new
        ' MarcarEsperoMensajeRespuesta clears the flag, or the loop stops. This keeps the next
        ' message from overwriting the sections before the caller reads them. With no caller
        ' waiting, nothing blocks.
        If Not _HeRecibidoRespuesta Then
            _HeProcesadoMensaje = False
            _HeRecibidoRespuesta = True
            While (Not _HeProcesadoMensaje) AndAlso _HeRecibidoRespuesta AndAlso BucleEscuchaProcesoSSL_Activo
                Threading.Thread.Sleep(10)
            End While
        End If

    End Sub

    ''' <summary>
    ''' Turns a cumulative amount into the amount added since the last report. Previous 500 and
    ''' current 700 raises 200. Previous 500 and current -300 has a sign change, so the previous
    ''' value counts as 0 and -300 is raised. Zero resets the base without raising anything.
    ''' </summary>
    Private Sub ProcesaInventarioDiferencial(ValorEnteroActual As Integer)
        If ValorEnteroActual = 0 Then
            UltimaCantidadEntradaSalida = 0
            Return
        End If
        Dim ValorEnterioAnterior As Integer = UltimaCantidadEntradaSalida
        If Math.Sign(ValorEnterioAnterior) <> Math.Sign(ValorEnteroActual) Then ValorEnterioAnterior = 0
        UltimaCantidadEntradaSalida = ValorEnteroActual
        Dim ValorNuevo As Integer = ValorEnteroActual - ValorEnterioAnterior
        If ValorNuevo <> 0 Then RaiseEvent onInventoryChangeOneDenom(ValorNuevo)
    End Sub

    ''' <summary>
    ''' Must be called before the command is sent; otherwise the flag is already True and the wait
    ''' returns at once with the previous message's sections.
    ''' </summary>
    Public Sub MarcarEsperoMensajeRespuesta()
        _HeRecibidoRespuesta = False
    End Sub

    ''' <summary>
    ''' Until this is called after a reply, the reader thread reads no further bytes.
    ''' </summary>
    Public Sub MarcarHeProcesadoMensaje()
        _HeProcesadoMensaje = True
    End Sub

    Public Function ProcesarMensajeConTimeOut(CodigoRespuestaEsperado As String, MyTimeOut As Integer, ByRef ProcesandoStatus As String, Optional IgnorarErrorTimeout As Boolean = False) As String
        ' Wraps the single expected code in a list and defers to the list overload.
        Return ProcesarMensajeConTimeOut(New List(Of String) From {CodigoRespuestaEsperado}, MyTimeOut, ProcesandoStatus, IgnorarErrorTimeout)
    End Function

    ''' <summary>
    ''' Returns "" on success, and also on an unexpected or missing status (only logged) or on an
    ''' ignored timeout. Other results are "ERROR: " plus the error text, resend texts for MSG100,
    ''' MSG101, MSG104 and MSG118, "ERROR DE TIMEOUT" or exception text. It does not release the
    ''' reader; the caller still has to call MarcarHeProcesadoMensaje.
    ''' </summary>
    Public Function ProcesarMensajeConTimeOut(ListaRespuestasEsperadas As List(Of String), MyTimeOut As Integer, ByRef ProcesandoStatus As String, Optional IgnorarErrorTimeout As Boolean = False) As String
        Try
            _ErrorComando = ""
            ProcesandoStatus = ""
            If EsperaMensajeRespuesta(MyTimeOut) Then
                If UpdatedStatus Then
                    ProcesandoStatus = Status.status
                    ' MSG3xx statuses become "" when the last info section had enable False, so
                    ' they match no expected code and produce no resend text.
                    If _EsStatusQueDebemosIgnorar(ProcesandoStatus) Then ProcesandoStatus = ""
                    ' Error text wins over an expected code: if an expected status such as MSG120
                    ' also maps to an error, the error is returned.
                    If _ErrorComando <> "" Then Return "ERROR: " & _ErrorComando
                    For Each CodigoRespuestaEsperado As String In ListaRespuestasEsperadas
                        If ProcesandoStatus = CodigoRespuestaEsperado Then Return ""
                    Next
                    Dim sErrorForzarReenvio As String = _EsErrorQueFuerzaReenvioComando(ProcesandoStatus)
                    If sErrorForzarReenvio <> "" Then Return sErrorForzarReenvio
                    _ErrorInterno = Traduc(19463)
                    zLogPerifericos.Add("PAYDESK ERROR MSG: " & _ErrorInterno & " = " & ProcesandoStatus)
                    Return ""
                Else
                    _ErrorInterno = Traduc(19464)
                    zLogPerifericos.Add("PAYDESK ERROR MSG: " & _ErrorInterno)
                    Return ""
                End If
            Else
                If IgnorarErrorTimeout Then Return ""
                Return "ERROR DE TIMEOUT"
            End If
        Catch ex As Exception
            Dim sErrorRet As String = "PAYDESK MSG PROCESS EXCEPTION: " & ex.Message
            zLogPerifericos.Add(sErrorRet)
            Return sErrorRet
        End Try
    End Function


    Private Function EsperaMensajeRespuesta(TimeOut As Integer) As Boolean
        ' Uses wall-clock Now, so the deadline moves if the system clock changes during the wait.
        Dim dEnd As Date = Now.AddMilliseconds(TimeOut)
        ' Pumps Windows messages every 10 ms so a UI caller stays responsive. The loop ends on a
        ' reply, at the deadline or when the reader stops. After Autocierre the flag is True, so
        ' this returns True with status MSGXXX and the close error already in _ErrorComando.
        While (Not _HeRecibidoRespuesta) AndAlso (Now < dEnd) AndAlso BucleEscuchaProcesoSSL_Activo
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return _HeRecibidoRespuesta
    End Function

    ''' <summary>
    ''' The stream must already be authenticated; the new thread starts reading from it at once.
    ''' </summary>
    Public Sub BucleEscuchaProcesoCanalSSL_Inicializar(xCanalAutenticado As SslStream)
        CanalAutenticado = xCanalAutenticado
        BucleEscuchaProcesoSSL_Activo = True
        HiloBucleEscuchaSSL = New Threading.Thread(AddressOf BucleEscuchaCanalSSL)
        HiloBucleEscuchaSSL.Start()
    End Sub

    Public Sub BucleEscuchaProcesoCanalSSL_Finalizar()
        ' The flag is cleared first so the reader loop and any waits can exit, then the thread is
        ' passed to RenverelUtils.KillThread and the reference dropped.
        BucleEscuchaProcesoSSL_Activo = False
        If HiloBucleEscuchaSSL IsNot Nothing Then
            RenverelUtils.KillThread(HiloBucleEscuchaSSL, 500)
            HiloBucleEscuchaSSL = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Fakes a reply so a waiting ProcesarMensajeConTimeOut returns "ERROR: " plus the close text
    ''' instead of timing out. The received flag is set before the loop flag is cleared so that wait
    ''' reports a reply.
    ''' </summary>
    Private Sub BucleEscuchaProcesoCanalSSL_Autocierre(sError As String)
        UpdatedStatus = True
        Status.status = "MSGXXX"
        _AddMensajeError(sError)
        _HeRecibidoRespuesta = True

        BucleEscuchaProcesoSSL_Activo = False
        HiloBucleEscuchaSSL = Nothing
        RaiseEvent ComunicacionCerradaConError()
    End Sub

    ''' <summary>
    ''' Reads one byte at a time into Buffer at position xLen. In Reposo, spaces are skipped because
    ''' xLen does not advance and the next read overwrites them, and any other byte starts a
    ''' message. In MensajeIniciado, a byte LF, or a '}' that brings the brace count to zero, ends
    ''' it. Example: {"a":{}} counts 1, 2, 1, 0 and ends at the last brace. Braces inside JSON
    ''' strings are counted too.
    ''' </summary>
    Private Sub BucleEscuchaCanalSSL()
        Dim eEstado As EstadoCanalSSL = EstadoCanalSSL.Reposo
        Dim xMaxLen As Integer = 500000
        Dim Buffer(xMaxLen) As Byte
        Dim xLen As Integer = 0
        Dim llaves As Integer
        Dim G As Byte
        While BucleEscuchaProcesoSSL_Activo
            Try
                ' On overflow the partial message is dropped and framing restarts from Reposo.
                If xLen >= xMaxLen Then
                    xLen = 0
                    llaves = 0
                    eEstado = EstadoCanalSSL.Reposo
                    zLogPerifericos.Add("PAYDESK EXCEPTION ERROR BUFFER LIMIT")
                End If
                ' Blocks until one byte arrives; 0 means the peer closed the stream.
                Dim Leidos As Integer = CanalAutenticado.Read(Buffer, xLen, 1)
                If Leidos = 0 Then
                    Dim sCierre = "PAYDESK SSL STREAM CLOSED"
                    zLogPerifericos.Add(sCierre)
                    BucleEscuchaProcesoCanalSSL_Autocierre(sCierre)
                    Exit While
                End If
                G = Buffer(xLen)
                If G = Asc("{") Then
                    llaves += 1
                ElseIf G = Asc("}") Then
                    llaves -= 1
                End If
            Catch ex As Exception
                Dim sError = "PAYDESK SSL STREAM EXCEPTION: " & ex.Message
                zLogPerifericos.Add(sError)
                BucleEscuchaProcesoCanalSSL_Autocierre(sError)
                Exit While
            End Try
            Select Case eEstado
                Case EstadoCanalSSL.Reposo
                    If G <> Asc(" ") Then
                        eEstado = EstadoCanalSSL.MensajeIniciado
                        xLen += 1
                    Else
                        Application.DoEvents()
                    End If
                Case EstadoCanalSSL.MensajeIniciado
                    xLen += 1
                    ' A CR or LF arriving in Reposo starts a message like any other byte; the Trim
                    ' in LeerMensajeJSON removes it again.
                    If (G = 10) OrElse ((llaves = 0) AndAlso (G = Asc("}"))) Then
                        llaves = 0
                        Try
                            ' A parse exception is recorded in both error strings, but the
                            ' received flag is not set, so a waiting caller runs to its timeout.
                            Dim s = System.Text.Encoding.UTF8.GetString(Buffer, 0, xLen)
                            LeerMensajeJSON(s)
                        Catch ex As Exception
                            _AddMensajeError(ex.Message)
                            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR JSON EXCEPTION: " & ex.Message)
                        End Try
                        ' Resetting here discards the bytes just parsed, so each message starts at
                        ' the front of Buffer.
                        xLen = 0
                        eEstado = EstadoCanalSSL.Reposo
                    End If
            End Select
        End While
    End Sub

    ''' <summary>
    ''' Clears both error strings; only _ErrorComando is also cleared by ProcesarMensajeConTimeOut.
    ''' </summary>
    Public Sub MensajeErrorInicializar()
        _ErrorProceso = ""
        _ErrorComando = ""
    End Sub

    Public Function MensajeErrorProceso() As String
        Return _ErrorProceso
    End Function

    Public Function MensajeErrorMensaje() As String
        Return _ErrorComando
    End Function

    Public Sub _AddMensajeErrorFromStatus(status As String)
        Dim Err_Nuevo As String = GetErrorMsg(status)
        If Err_Nuevo <> "" Then _AddMensajeError(Err_Nuevo)
    End Sub

    ''' <summary>
    ''' Appends with CRLF to both strings; adding "A" then "B" leaves "A" &amp; vbCrLf &amp; "B" in
    ''' each.
    ''' </summary>
    Public Sub _AddMensajeError(sError As String)
        If _ErrorProceso = "" Then
            _ErrorProceso = sError
        Else
            _ErrorProceso += (vbCrLf & sError)
        End If
        If _ErrorComando = "" Then
            _ErrorComando = sError
        Else
            _ErrorComando += (vbCrLf & sError)
        End If
    End Sub

    ''' <summary>
    ''' Pin pad statuses (MSG3xx) count as noise while the info section reports the service as not
    ''' enabled.
    ''' </summary>
    Private Function _EsStatusQueDebemosIgnorar(ProcesandoStatus As String) As Boolean
        If Not Info.enable AndAlso ProcesandoStatus.StartsWith("MSG3") Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns text only for the busy or wrong-state codes listed, after which the caller can send
    ''' the command again; any other status, including "", gives "".
    ''' </summary>
    Private Function _EsErrorQueFuerzaReenvioComando(status As String) As String
        If String.IsNullOrEmpty(status) Then Return ""
        Select Case status
            Case "MSG100" : Return zError(status, "El servicio está ocupado y no se procesará la orden que se ha enviado.")
            Case "MSG101" : Return zError(status, "No se puede procesar la operación porqué el servicio está en reposo.")
            Case "MSG104" : Return zError(status, "La operación no está disponible en el estado actual.")
            Case "MSG118" : Return zError(status, "El servicio del PayDesk está en medio de una comunicación")
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Ranges are tested by string comparison before the Select, and codes not listed return "".
    ''' For MSG311 to MSG329, zError reports the last MSG300 text when one was stored, otherwise the
    ''' code's own text. MSGXXX is the status set by Autocierre.
    ''' </summary>
    Public Function GetErrorMsg(status As String) As String
        If status.StartsWith("MSG1") Then
            Select Case status
                Case "MSG102" : Return zError(status, "Se ha mandado algún parámetro no válido.")
                Case "MSG103" : Return zError(status, "La operación especificada no es válida.")
                Case "MSG105" : Return zError(status, "Se ha aceptado la transacción, pero ha habido algún problema.")
                Case "MSG106" : Return zError(status, "Se ha cancelado la transacción y ha habido algún problema.")
                Case "MSG107" : Return zError(status, "No se ha podido habilitar la entrada de efectivo.")
                Case "MSG108" : Return zError(status, "Ha habido un error al pedir una totalización.")
                Case "MSG109" : Return zError(status, "Ha habido un error al pedir una transacción.")
                Case "MSG110" : Return zError(status, "Ha habido un error con la máquina de efectivo")
                Case "MSG112" : Return zError(status, "No se ha podido enviar la transacción al servidor. No hay conexión a internet, se intentará más tarde.")
                Case "MSG114" : Return zError(status, "Ha habido un intento de manipulación en el módulo de monedas. Se tiene que enviar un reset para que se pueda volver a utilizar el efectivo.")
                Case "MSG115" : Return zError(status, "Ha habido un intento de manipulación en el módulo de billetes. Se tiene que enviar un reset para que se pueda volver a utilizar el efectivo.")
                Case "MSG116" : Return zError(status, "Ha habido un error de calibración del módulo de monedes. Se tiene que enviar un reset para volver a utilizar. Si el error persiste hay que contactar con el servicio técnico.")
                Case "MSG117" : Return zError(status, "Ha habido un error de calibración del módulo de billetes. Se tiene que enviar un reset para arreglarlo y si el error persiste hay que contactar con el servicio técnico.")
                Case "MSG119" : Return zError(status, "Ha habido un error al realizar una operación con monedas de 1 céntimo.")
                Case "MSG120" : Return zError(status, "Se ha intentado finalizar el pago, pero no se ha introducido suficiente dinero. Continúa el pago.")
                Case "MSG121" : Return zError(status, "La máquina de efectivo no está disponible.")
                Case "MSG122" : Return zError(status, "El módulo de tarjeta no está disponible.")
                Case "MSG123" : Return zError(status, "La máquina de efectivo está deshabilitada.")
                Case "MSG124" : Return zError(status, "El módulo de tarjeta está deshabilitado.")
                Case "MSG125" : Return zError(status, "El servicio no está activado. Hay que contactar con soporte.")
                Case "MSG126" : Return zError(status, "EL PAYDESK REQUIERE ASISTENCIA TÉCNICA POR PROBLEMAS CON EL PINPAD")
                Case "MSG131" : Return zError(status, "Se ha producido un error asignando los valores en el registro.")
                Case "MSG132" : Return zError(status, "Se ha producido un error leyendo los valores del registro.")
            End Select
        End If
        If status >= "MSG452" AndAlso status < "MSG470" Then
            Select Case status
                Case "MSG452" : Return zError(status, "El cajón está lleno")
                Case "MSG453" : Return zError(status, "Se ha producido un atasco")
                Case "MSG455" : Return zError(status, "El dispositivo detecta que la guía de los billetes se ha abierto")
                Case "MSG456" : Return zError(status, "El billete se encuentra atascado en una posición en la que el usuario podría retirarlo desde el frontal del dispositivo")
                Case "MSG457" : Return zError(status, "El billete se encuentra atascado en una posición no accesible desde el frontal del dispositivo")
                Case "MSG459" : Return zError(status, "Se ha detectado un atasco en el mecanismo de monedas")
                Case "MSG461" : Return zError(status, "Se necesita recibir un reset, porqué se ha quedado la máquina bloqueada por un Error de calibración")
                Case "MSG463" : Return zError(status, "Hay un problema con el validador de monedas.")
                Case "MSG464" : Return zError(status, "La máquina está bloqueada por intentar manipularla. Se necesita recibir un reset.")
            End Select
        End If
        If status >= "MSG311" AndAlso status <= "MSG329" Then
            Select Case status
                Case "MSG311" : Return zError(status, Traduc(19460), "MSG300", _UltimoMSG300)
                Case "MSG320" : Return zError(status, "Tiempo excedido", "MSG300", _UltimoMSG300)
                Case "MSG321" : Return zError(status, "Comando desconocido", "MSG300", _UltimoMSG300)
                Case "MSG322" : Return zError(status, "Error de comunicaciones", "MSG300", _UltimoMSG300)
                Case "MSG323" : Return zError(status, "Transacción denegada", "MSG300", _UltimoMSG300)
                Case "MSG324" : Return zError(status, "Transacción cancelada/no finalizada", "MSG300", _UltimoMSG300)
                Case "MSG325" : Return zError(status, "SAIMAPAY EXCEPTION", "MSG300", _UltimoMSG300)
                Case "MSG326" : Return zError(status, "SAIMAPAY INPUT_PARAMS", "MSG300", _UltimoMSG300)
                Case "MSG327" : Return zError(status, "SAIMAPAY VERSION_NAK", "MSG300", _UltimoMSG300)
                Case "MSG328" : Return zError(status, "Error en la pasarela de pagos de Francia", "MSG300", _UltimoMSG300)
                Case "MSG329" : Return zError(status, "Error no especificado", "MSG300", _UltimoMSG300)
            End Select
        End If
        If status = "MSGXXX" Then Return zError(status, "La ha roto la comunicación con el PayDesk")
        Return ""
    End Function

    ''' <summary>
    ''' Builds "CODE - text". When Msg2 is not empty it uses Status2 and Msg2 instead, so MSG323
    ''' after an MSG300 with text X gives "MSG300 - X".
    ''' </summary>
    Private Function zError(status As String, Msg As String, Optional Status2 As String = "", Optional Msg2 As String = "") As String
        If Msg2 Is Nothing OrElse Msg2 = "" Then
            Return String.Format("{0} - {1}", status, Msg)
        Else

            Return String.Format("{0} - {1}", Status2, Msg2)
        End If
    End Function

    ''' <summary>
    ''' Each custom event below stores handlers in an ArrayList and raises them through BeginInvoke.
    ''' Handlers therefore run asynchronously off the reader thread, the reader does not wait for
    ''' them, and they may finish in any order.
    ''' </summary>
    Public Delegate Sub DelEntradaDinero(CantidadEntera As Integer)
    Public Custom Event onEntradaDinero As DelEntradaDinero
        AddHandler(value As DelEntradaDinero)
            EntradaDineroHandlerList.Add(value)
        End AddHandler
        RemoveHandler(value As DelEntradaDinero)
            EntradaDineroHandlerList.Remove(value)
        End RemoveHandler
        RaiseEvent(CantidadEntera As Integer)
            For Each oHandler As DelEntradaDinero In EntradaDineroHandlerList
                If oHandler IsNot Nothing Then
                    oHandler.BeginInvoke(CantidadEntera, Nothing, Nothing)
                End If
            Next
        End RaiseEvent
    End Event

    Public Delegate Sub DelSalidaDinero(CantidadEntera As Integer)
    Public Custom Event onSalidaDinero As DelSalidaDinero
        AddHandler(value As DelSalidaDinero)
            SalidaDineroHandlerList.Add(value)
        End AddHandler
        RemoveHandler(value As DelSalidaDinero)
            SalidaDineroHandlerList.Remove(value)
        End RemoveHandler
        RaiseEvent(CantidadEntera As Integer)
            For Each oHandler As DelSalidaDinero In SalidaDineroHandlerList
                If oHandler IsNot Nothing Then
                    oHandler.BeginInvoke(CantidadEntera, Nothing, Nothing)
                End If
            Next
        End RaiseEvent
    End Event

    ''' <summary>
    ''' The argument is the shared Inventory field, which later messages parse into while a handler
    ''' may still be reading it.
    ''' </summary>
    Public Delegate Sub DelInventoryChange(Inventory As PayDeskInventory)
    Public Custom Event onInventoryChange As DelInventoryChange
        AddHandler(value As DelInventoryChange)
            InventoryChangeHandlerList.Add(value)
        End AddHandler
        RemoveHandler(value As DelInventoryChange)
            InventoryChangeHandlerList.Remove(value)
        End RemoveHandler
        RaiseEvent(Inventory As PayDeskInventory)
            For Each oHandler As DelInventoryChange In InventoryChangeHandlerList
                If oHandler IsNot Nothing Then
                    oHandler.BeginInvoke(Inventory, Nothing, Nothing)
                End If
            Next
        End RaiseEvent
    End Event

    ''' <summary>
    ''' Receives the signed increment from ProcesaInventarioDiferencial: positive for intake,
    ''' negative for dispense.
    ''' </summary>
    Public Delegate Sub DelInventoryChangeOneDenom(EntradaSalida As Integer)
    Public Custom Event onInventoryChangeOneDenom As DelInventoryChangeOneDenom
        AddHandler(value As DelInventoryChangeOneDenom)
            InventoryChangeOneDenomHandlerList.Add(value)
        End AddHandler
        RemoveHandler(value As DelInventoryChangeOneDenom)
            InventoryChangeOneDenomHandlerList.Remove(value)
        End RemoveHandler
        RaiseEvent(EntradaSalida As Integer)
            For Each oHandler As DelInventoryChangeOneDenom In InventoryChangeOneDenomHandlerList
                If oHandler IsNot Nothing Then
                    oHandler.BeginInvoke(EntradaSalida, Nothing, Nothing)
                End If
            Next
        End RaiseEvent
    End Event

    ''' <summary>
    ''' Receives the MSG300 text, the same text kept in _UltimoMSG300.
    ''' </summary>
    Public Delegate Sub DelPinPadMessage(Msg As String)
    Public Custom Event onPinPadMessage As DelPinPadMessage
        AddHandler(value As DelPinPadMessage)
            PinPadMessageHandlerList.Add(value)
        End AddHandler
        RemoveHandler(value As DelPinPadMessage)
            PinPadMessageHandlerList.Remove(value)
        End RemoveHandler
        RaiseEvent(Msg As String)
            For Each oHandler As DelPinPadMessage In PinPadMessageHandlerList
                If oHandler IsNot Nothing Then
                    oHandler.BeginInvoke(Msg, Nothing, Nothing)
                End If
            Next
        End RaiseEvent
    End Event


End Class
