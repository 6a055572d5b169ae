Imports Perifericos.CajonAutomatico.Prosegur.Models
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography

Namespace CajonAutomatico.Prosegur
''' <summary>
''' Drives a payment middleware over HTTPS. Each public call posts one JSON command (Sale,
''' CancelSale, Dispense or CardRefund) and returns at once. The outcome arrives later through the
''' events, raised from a thread-pool callback. A bearer token obtained from the login endpoint is
''' kept in shared state and reused by every instance. A missing token, or a first HTTP 401, parks
''' the command until a single login completes and then sends it again.
''' </summary>
Public Class ClienteProsegurAsync
    ''' <summary>
    ''' Defaults used when the constructor gets no usable host or port. Being ReadOnly, they can
    ''' only be replaced inside the constructor.
    ''' </summary>
    Private ReadOnly ApiIP As String = "localhost"
    Private ReadOnly ApiPort As Integer = 15601
    Private ReadOnly UserName As String = ""
    Private ReadOnly Password As String = ""
    ''' <summary>
    ''' When False, Log writes nothing at all.
    ''' </summary>
    Private ReadOnly LogActivo As Boolean = False
    ''' <summary>
    ''' Stays Nothing when the log folder cannot be created or the path is invalid. Log then
    ''' swallows the exception its write raises.
    ''' </summary>
    Private ReadOnly FILog As FileInfo
    ''' <summary>
    ''' Raised when Sale, Dispense or Refund starts. It is not raised again when the same command is
    ''' resumed after a login or a 401 retry.
    ''' </summary>
    Public Event InicioProcesoTransaccion()
    Public Event Status(msg As String)
    ''' <summary>
    ''' Carries the final result of Sale, Dispense and Refund, and is raised after _Ocupado has been
    ''' set back to False. CancelSale never raises it.
    ''' </summary>
    Public Event FinProcesoTransaccion(resp As Respuesta)
    ''' <summary>
    ''' Raised once per cancel request accepted by IniciarCancelacionCobro, whether that request
    ''' succeeded or failed.
    ''' </summary>
    Public Event FinCancelacionCobro()
    Private _Ocupado As Boolean
    ''' <summary>
    ''' True from the start of a Sale, Dispense or Refund until its end path clears _Ocupado. A
    ''' cancel does not change it.
    ''' </summary>
    Public ReadOnly Property Ocupado As Boolean
        Get
            Return _Ocupado
        End Get
    End Property

    ''' <summary>
    ''' Guarded by SyncLock Me. It is True from the moment a cancel is accepted until
    ''' FinalizarPeticionCancelacionCobro runs, so a second cancel in that window is ignored.
    ''' </summary>
    Private CancelacionCobroEnCurso As Boolean
    ''' <summary>
    ''' Shared by all instances. Empty means a login must complete before any command can be sent.
    ''' It is replaced in CompletarAutenticacion and cleared in SolicitarToken, in both cases under
    ''' BloqueoAutenticacion.
    ''' </summary>
    Private Shared Token As String = ""
    ''' <summary>
    ''' Protects Token, EsperandoAutenticacion and AutenticacionEnCurso, which always change
    ''' together inside this lock.
    ''' </summary>
    Private Shared ReadOnly BloqueoAutenticacion As New Object()
    ''' <summary>
    ''' Callbacks waiting for the current login. Each receives Nothing on success or the error text
    ''' on failure.
    ''' </summary>
    Private Shared ReadOnly EsperandoAutenticacion As New List(Of Action(Of String))()
    ''' <summary>
    ''' True while a login request is outstanding, so later callers queue behind it instead of
    ''' sending their own login.
    ''' </summary>
    Private Shared AutenticacionEnCurso As Boolean = False
    ''' <summary>
    ''' One lock shared by every instance, so concurrent callers append whole lines to the log file.
    ''' </summary>
    Private Shared ReadOnly ObjBloqueoLog As New Object()

    ''' <summary>
    ''' Gives a short fingerprint so a token can be told apart in the log without writing it. The
    ''' token's UTF-8 bytes are hashed with SHA-256, and the 32-byte hash becomes 64 hex characters
    ''' once BitConverter's dashes are removed. The first 12 of those characters are returned. Null
    ''' or empty input returns a fixed placeholder without hashing.
    ''' </summary>
    Private Shared Function GetTokenIdentifier(tokenValue As String) As String
        If String.IsNullOrEmpty(tokenValue) Then
            Return "(vacío)"
        End If

        Using sha256 As SHA256 = SHA256.Create()
            Dim tokenBytes As Byte() = Encoding.UTF8.GetBytes(tokenValue)
            Dim hashBytes As Byte() = sha256.ComputeHash(tokenBytes)
            Dim hashHex As String = BitConverter.ToString(hashBytes).Replace("-", "")
            Return hashHex.Substring(0, 12)
        End Using
    End Function

    ''' <summary>
    ''' Runs continuacion once a usable token exists, or fallo with the login error. tokenRechazado
    ''' is the token that just drew a 401. If Token already differs from it, another request has
    ''' renewed it and continuacion runs at once. If Token still equals it, Token is cleared and a
    ''' new login is awaited. Only a caller that finds no login in progress starts one, so ten
    ''' concurrent callers produce one login request and ten queued callbacks.
    ''' </summary>
    Private Sub SolicitarToken(continuacion As Action, fallo As Action(Of String), Optional tokenRechazado As String = Nothing)
        Dim debeIniciarAutenticacion As Boolean = False
        Dim tokenVigente As Boolean = False

        SyncLock BloqueoAutenticacion
            ' With no rejected token, any non-empty Token is accepted as it is.
            If Not String.IsNullOrEmpty(Token) Then
                If tokenRechazado Is Nothing OrElse Not String.Equals(Token, tokenRechazado, StringComparison.Ordinal) Then
                    tokenVigente = True
                    ' Jumps out of the SyncLock, releasing the lock, so continuacion never runs
                    ' while BloqueoAutenticacion is held.
                    GoTo FinBloqueo
                End If
            End If

            ' Clearing the token makes the Send methods see it as empty, so any command started
            ' before the new login arrives also queues instead of reusing the refused token.
            If Not tokenRechazado Is Nothing AndAlso String.Equals(Token, tokenRechazado, StringComparison.Ordinal) Then
                Token = ""
            End If

            ' The queued waiter maps the single login outcome onto the caller's two callbacks: an
            ' empty error means success, anything else means failure.
            EsperandoAutenticacion.Add(Sub(errorAuth)
                If String.IsNullOrEmpty(errorAuth) Then
                    continuacion()
                Else
                    fallo(errorAuth)
                End If
            End Sub)

            ' The flag is tested and set inside the lock, so exactly one caller per round wins the
            ' right to send the login.
            If Not AutenticacionEnCurso Then
                AutenticacionEnCurso = True
                debeIniciarAutenticacion = True
            End If
        End SyncLock
FinBloqueo:

        ' Runs outside the lock. continuacion starts a new request and may itself call back into
        ' this method.
        If tokenVigente Then
            continuacion()
            Exit Sub
        End If

        ' SendAuthAsync is called outside the lock. Its result later reaches
        ' CompletarAutenticacion, either from ResponseCallback or from SendAuthAsync's own Catch.
        If debeIniciarAutenticacion Then
            SendAuthAsync()
        End If
    End Sub

    ''' <summary>
    ''' Ends a login round in one locked step. It stores the token only when there is no error,
    ''' takes and clears the waiter list, and resets AutenticacionEnCurso. It then calls every
    ''' waiter with errorAuth outside the lock. A waiter that throws is logged and does not stop the
    ''' rest. A caller arriving after the lock is released either sees the new token or starts a
    ''' fresh round.
    ''' </summary>
    Private Sub CompletarAutenticacion(tokenNuevo As String, errorAuth As String)
        Dim pendientes() As Action(Of String)

        SyncLock BloqueoAutenticacion
            ' On failure Token stays empty, because a round is only started after Token has been
            ' found empty or cleared.
            If String.IsNullOrEmpty(errorAuth) Then
                Token = tokenNuevo
            End If

            ' Copying before clearing lets a waiter that calls SolicitarToken again join a new
            ' round rather than the one being finished.
            pendientes = EsperandoAutenticacion.ToArray()
            EsperandoAutenticacion.Clear()
            AutenticacionEnCurso = False
        End SyncLock

        For Each pendiente As Action(Of String) In pendientes
            Try
                pendiente(errorAuth)
            Catch ex As Exception
                Log($"Excepción al reanudar operación tras autenticación: {ex.Message}")
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Failure path for a command whose login failed. CancelSale only closes the cancel request
    ''' through FinalizarPeticionCancelacionCobro. Sale, Dispense and Refund free the client and
    ''' report the error through FinProcesoTransaccion.
    ''' </summary>
    Private Sub ErrorAutenticacionOperacion(cmd As Comandos, detalle As String)
        Dim msgError As String = $"Error en la autenticación: {detalle}"
        Log(msgError)
        RaiseEvent Status(msgError)

        If cmd = Comandos.CancelSale Then
            FinalizarPeticionCancelacionCobro()
            Exit Sub
        End If

        _Ocupado = False
        RaiseEvent FinProcesoTransaccion(New Respuesta(msgError))
    End Sub

    ''' <summary>
    ''' Crea un cliente para comunicarcese con el servidor RestAPI de Prosegur
    ''' </summary>
    Public Sub New(user As String, pass As String, Optional customApiIP As String = "", Optional customApiPort As Integer = 0, Optional activarLog As Boolean = False, Optional rutaLogsBDP As String = "")
        ' ReadOnly fields can be assigned here. Host and port keep their defaults unless the
        ' checks at the end of the constructor replace them.
        UserName = user
        Password = pass
        LogActivo = activarLog
        ' A blank log root falls back to C:, so the log becomes C:\PSG\Prosegur-<yyyyMMdd>.log.
        If rutaLogsBDP.Trim = "" Then rutaLogsBDP = "C:"
        Try
            Dim dirLogs As String = $"{rutaLogsBDP}\PSG"
            If Not Directory.Exists(dirLogs) Then
                Directory.CreateDirectory(dirLogs)
            End If
            ' The date in the file name is taken once here. An instance therefore keeps writing to
            ' the file of the day it was created.
            FILog = New FileInfo($"{dirLogs}\Prosegur-{Date.Now:yyyyMMdd}.log")
        Catch ex As Exception
            FILog = Nothing
        End Try
        If Not String.IsNullOrWhiteSpace(customApiIP) Then ApiIP = customApiIP
        ' Only ports 1 to 65535 are accepted. The default 0, or any out-of-range value, keeps
        ' 15601.
        If customApiPort > 0 AndAlso customApiPort <= 65535 Then ApiPort = customApiPort
    End Sub

    ''' <summary>
    ''' The Cajon methods send deviceId "CashRecycler" and the Pasarela methods send
    ''' "PaymentTerminal". That string is the only difference between each pair.
    ''' </summary>
    Public Sub IniciarCobroCajon(importe As Decimal, numDocTeor As String, numTerminal As Integer)
        SendSaleAsync("CashRecycler", importe, numDocTeor, numTerminal)
    End Sub

    Public Sub IniciarCobroPasarela(importe As Decimal, numDocTeor As String, numTerminal As Integer)
        SendSaleAsync("PaymentTerminal", importe, numDocTeor, numTerminal)
    End Sub

    ''' <summary>
    ''' Goes through IniciarCancelacionCobro, so only one cancel is in flight per instance at any
    ''' time.
    ''' </summary>
    Public Sub CancelarCobroCajon(numDocTeor As String, numTerminal As Integer)
        IniciarCancelacionCobro("CashRecycler", numDocTeor, numTerminal)
    End Sub

    Public Sub CancelarCobroPasarela(numDocTeor As String, numTerminal As Integer)
        IniciarCancelacionCobro("PaymentTerminal", numDocTeor, numTerminal)
    End Sub

    ''' <summary>
    ''' A payout uses the Dispense endpoint with the same body shape as a charge.
    ''' </summary>
    Public Sub IniciarPagoCajon(importe As Decimal, numDocTeor As String, numTerminal As Integer)
        SendDispenseAsync("CashRecycler", importe, numDocTeor, numTerminal)
    End Sub

    Public Sub IniciarPagoPasarela(importe As Decimal, numDocTeor As String, numTerminal As Integer)
        SendDispenseAsync("PaymentTerminal", importe, numDocTeor, numTerminal)
    End Sub

    ''' <summary>
    ''' idDevolver identifies the earlier operation and is sent as the refund's orderId.
    ''' </summary>
    Public Sub IniciarDevolucionCajon(importe As Decimal, numDocTeor As String, numTerminal As Integer, idDevolver As String)
        SendRefundAsync("CashRecycler", importe, numDocTeor, numTerminal, idDevolver)
    End Sub

    Public Sub IniciarDevolucionPasarela(importe As Decimal, numDocTeor As String, numTerminal As Integer, idDevolver As String)
        SendRefundAsync("PaymentTerminal", importe, numDocTeor, numTerminal, idDevolver)
    End Sub

    ''' <summary>
    ''' Claims the cancel flag under SyncLock Me and returns silently if a cancel is already
    ''' running. A repeated call therefore neither sends a second request nor later raises a second
    ''' FinCancelacionCobro.
    ''' </summary>
    Private Sub IniciarCancelacionCobro(deviceId As String, numDocTeor As String, numTerminal As Integer)
        SyncLock Me
            If CancelacionCobroEnCurso Then Exit Sub
            CancelacionCobroEnCurso = True
        End SyncLock

        SendCancelSaleAsync(deviceId, numDocTeor, numTerminal)
    End Sub

    ''' <summary>
    ''' Reads and clears the flag in one locked step. Only the caller that finds it True raises
    ''' FinCancelacionCobro, so the event fires once even if two end paths reach this method.
    ''' </summary>
    Private Sub FinalizarPeticionCancelacionCobro()
        Dim debeNotificarFin As Boolean

        SyncLock Me
            debeNotificarFin = CancelacionCobroEnCurso
            CancelacionCobroEnCurso = False
        End SyncLock

        If debeNotificarFin Then
            RaiseEvent FinCancelacionCobro()
        End If
    End Sub

    ''' <summary>
    ''' Turns a failed login into a non-empty error text, which CompletarAutenticacion reads as
    ''' failure. A blank detail becomes the generic message. Passing Nothing as the token leaves
    ''' Token unchanged.
    ''' </summary>
    Private Sub FinalizarErrorAutenticacion(detalle As String)
        Dim msgError As String = If(String.IsNullOrWhiteSpace(detalle), "Error en la autenticación", detalle)
        Log($"Autenticación fallida: {msgError}")
        CompletarAutenticacion(Nothing, msgError)
    End Sub

    ''' <summary>
    ''' Replaces the string values of the userName and password JSON properties with four asterisks
    ''' before logging, matching the property names in any letter case. For example,
    ''' {"userName":"u1","password":"p1"} becomes {"userName":"****","password":"****"}.
    ''' </summary>
    Private Shared Function EnmascararCredenciales(body As String) As String
        body = Regex.Replace(body, "(""userName""\s*:\s*"")[^""]*("")", "$1****$2", RegexOptions.IgnoreCase)
        body = Regex.Replace(body, "(""password""\s*:\s*"")[^""]*("")", "$1****$2", RegexOptions.IgnoreCase)
        Return body
    End Function

    ''' <summary>
    ''' Sends the login with this instance's credentials. The body is written synchronously, and
    ''' only the response is awaited on the thread pool with a 20-second limit. Any exception before
    ''' that point, such as a refused connection in GetRequestStream, goes to
    ''' FinalizarErrorAutenticacion, so queued waiters are released and AutenticacionEnCurso is
    ''' reset.
    ''' </summary>
    Private Sub SendAuthAsync()
        Log(New String("_"c, 32))
        Log("AUTENTICACIÓN")
        RaiseEvent Status("Autenticando...")
        Try
            Dim uri = New UriBuilder("https", ApiIP, ApiPort, "api/Authentication/login")
            Log(uri.Uri.ToString())

            Dim body = New Login() With {.userName = UserName, .password = Password}
            Dim json As String = JsonConvert.SerializeObject(body)
            ' The raw JSON carries the password, so only the masked copy is logged.
            Log(EnmascararCredenciales(json))
            Dim dataBytes As Byte() = Encoding.UTF8.GetBytes(json)

            Dim request As HttpWebRequest = WebRequest.Create(uri.Uri)
            request.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications

            ' Establece el método de la petición web a POST
            request.Method = "POST"

            ' Establece el tipo de content en la petición web
            request.ContentType = "application/json"

            ' Establece el tamaño del dato que se le va a enviar
            request.ContentLength = dataBytes.Length

            ' El maximo tiempo de espera de la llamada
            request.Timeout = 20000

            ' Obtenemos un objeto Stream que prepara el envio de una peticion web
            Using dataStream As Stream = request.GetRequestStream()
                ' Envia el dato
                dataStream.Write(dataBytes, 0, dataBytes.Length)
            End Using

            ' Preparamos el objeto que contiene los datos que queremos que nos devuelva el  WebServices
            Dim state As RequestState = New RequestState(Comandos.Auth, "", 0, "", 0, "", request)

            ' The 8-character IdPeticion ties this line to the status or error lines that
            ' ResponseCallback logs for the same request.
            Log($"[{state.IdPeticion}] Enviando {state.Cmd} {request.Method} {uri.Uri.ToString()}")

            ' Hace el llamado asincrono..
            ThreadPool.RegisterWaitForSingleObject(request.BeginGetResponse(AddressOf ResponseCallback, state).AsyncWaitHandle, AddressOf TiempoAgotado, request, request.Timeout, True)

        Catch ex As Exception
            ' The inner exception message is appended, so the failure text shows both levels.
            Dim msgError As String = ex.Message
            If ex.InnerException IsNot Nothing Then msgError += $" {ex.InnerException.Message}"
            FinalizarErrorAutenticacion(msgError)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a charge. continuacion is True when the method is re-entered after a login or a 401
    ''' retry. That skips the busy flag and InicioProcesoTransaccion, so both happen once per
    ''' charge. reintento401 travels into RequestState, so a second 401 ends the charge instead of
    ''' retrying again. With no token, the call queues itself through SolicitarToken and returns; a
    ''' login error then ends the charge through ErrorAutenticacionOperacion.
    ''' </summary>
    Private Sub SendSaleAsync(deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer, Optional continuacion As Boolean = False, Optional reintento401 As Boolean = False)
        Try
            If Not continuacion Then
                ' Resets a cancel flag left over from an earlier charge, so a cancel for this
                ' charge is accepted.
                CancelacionCobroEnCurso = False
                _Ocupado = True
                RaiseEvent InicioProcesoTransaccion()
            End If

            ' Also true right after a 401 cleared the token while the renewal login is still
            ' pending.
            If String.IsNullOrEmpty(Token) Then
                Log("No hay token disponible. Se solicita autenticación.")
                SolicitarToken(Sub() SendSaleAsync(deviceId, importe, numDocTeor, numTerminal, True, reintento401), Sub(_errorAuth) ErrorAutenticacionOperacion(Comandos.Sale, _errorAuth))
                Exit Sub
            End If

            Log(New String("_"c, 32))
            Select Case deviceId
                Case "CashRecycler"
                    Log($"COBRO CON CAJÓN")
                Case "PaymentTerminal"
                    Log($"COBRO CON PASARELA")
                Case Else
                    Log($"COBRO CON {deviceId}")
            End Select

            RaiseEvent Status("Iniciando el cobro...")

            Dim uri = New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/Sale")
            Log(uri.Uri.ToString())

            ' amount is sent in hundredths, truncated toward zero: 12.345 becomes 1234.5 and then
            ' 1234. CInt overflows above 21474836.47, and that exception ends in the Catch below.
            Dim body = New Sale() With {
                .deviceId = deviceId,
                .operationId = numDocTeor,
                .posId = numTerminal.ToString(),
                .amount = CInt(Math.Truncate(importe * 100))
            }
            Dim json As String = JsonConvert.SerializeObject(body)
            Log(json)
            Dim dataBytes As Byte() = Encoding.UTF8.GetBytes(json)

            Dim request As HttpWebRequest = WebRequest.Create(uri.Uri)
            request.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications

            ' Establece el método de la petición web a POST
            request.Method = "POST"

            ' Establece el tipo de content en la petición web
            request.ContentType = "application/json"

            ' Establece el tamaño del dato que se le va a enviar
            request.ContentLength = dataBytes.Length

            ' Establece la cabecera
            Dim tokenActual As String = Token
            ' The token was read once into tokenActual, so the header and state.TokenUsado name
            ' the same token even if another thread replaces Token meanwhile.
            request.Headers.Add("Authorization", $"Bearer {tokenActual}")

            ' El maximo tiempo de espera de la llamada
            request.Timeout = 5 * 60 * 1000

            ' Obtenemos un objeto Stream que prepara el envio de una peticion web
            Using dataStream As Stream = request.GetRequestStream()
                ' Envia el dato
                dataStream.Write(dataBytes, 0, dataBytes.Length)
            End Using

            ' Preparamos el objeto que contiene los datos que queremos que nos devuelva el  WebServices
            Dim state As RequestState = New RequestState(Comandos.Sale, deviceId, importe, numDocTeor, numTerminal, "", request)
            ' ReintentarTras401 passes this value to SolicitarToken as the rejected token. This
            ' tells a stale token apart from one that has already been renewed.
            state.TokenUsado = tokenActual
            ' When True, a 401 on this request is reported as final instead of being retried.
            state.Reintento401 = reintento401

            Log($"[{state.IdPeticion}] Enviando {state.Cmd} {request.Method} {uri.Uri.ToString()}")

            ' Hace el llamado asincrono..
            Task.Factory.StartNew(
                Sub()
                    ' The 5-minute Timeout (5 × 60 × 1000 = 300000 ms) is enforced by the wait
                    ' registered on the next line. If no response has arrived by then,
                    ' TiempoAgotado aborts the request and ResponseCallback receives a
                    ' WebException with no response. For a charge, BeginGetResponse is called on a
                    ' long-running task rather than the calling thread.
                    Dim ar As IAsyncResult = request.BeginGetResponse(AddressOf ResponseCallback, state)
                    ThreadPool.RegisterWaitForSingleObject(ar.AsyncWaitHandle, AddressOf TiempoAgotado, request, request.Timeout, True)
                End Sub, TaskCreationOptions.LongRunning)

        Catch ex As Exception
            ' A failure before the request goes out frees the client at once. The event text uses
            ' only the outer message, while the log gets both levels.
            _Ocupado = False
            Dim msgError As String = ex.Message
            If ex.InnerException IsNot Nothing Then msgError += " " + ex.InnerException.Message
            Log($"Excepción iniciando el cobro: {msgError}")
            RaiseEvent FinProcesoTransaccion(New Respuesta($"Excepción iniciando el proceso de cobro: {ex.Message}"))
        End Try
    End Sub

    ''' <summary>
    ''' Sends the request to cancel a charge in progress. Its outcome is reported only through
    ''' Status and FinCancelacionCobro, never FinProcesoTransaccion, and it does not touch _Ocupado.
    ''' The cancel flag stays claimed while this waits for a login or a 401 retry. Every end path,
    ''' here or in ResponseCallback, goes through FinalizarPeticionCancelacionCobro.
    ''' </summary>
    Private Sub SendCancelSaleAsync(deviceId As String, numDocTeor As String, numTerminal As Integer, Optional continuacion As Boolean = False, Optional reintento401 As Boolean = False)
        Try
            If String.IsNullOrEmpty(Token) Then
                Log("No hay token disponible. Se solicita autenticación.")
                SolicitarToken(Sub() SendCancelSaleAsync(deviceId, numDocTeor, numTerminal, True, reintento401), Sub(_errorAuth) ErrorAutenticacionOperacion(Comandos.CancelSale, _errorAuth))
                Exit Sub
            End If

            Log(New String("_"c, 32))
            Select Case deviceId
                Case "CashRecycler"
                    Log($"CANCELAR COBRO CON CAJÓN")
                Case "PaymentTerminal"
                    Log($"CANCELAR COBRO CON PASARELA")
                Case Else
                    Log($"CANCELAR COBRO CON {deviceId}")
            End Select

            RaiseEvent Status("Cancelando el cobro...")

            Dim uri = New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/CancelSale")
            Log(uri.Uri.ToString())

            ' No amount is sent. The charge is identified by the same operationId and posId that
            ' the Sale request carried.
            Dim body = New CancelSale() With {.deviceId = deviceId, .operationId = numDocTeor, .posId = numTerminal.ToString()}
            Dim json As String = JsonConvert.SerializeObject(body)
            Log(json)
            Dim dataBytes As Byte() = Encoding.UTF8.GetBytes(json)

            Dim request As HttpWebRequest = WebRequest.Create(uri.Uri)
            request.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications

            ' Establece el método de la petición web a POST
            request.Method = "POST"

            ' Establece el tipo de content en la petición web
            request.ContentType = "application/json"

            ' Establece el tamaño del dato que se le va a enviar
            request.ContentLength = dataBytes.Length

            ' Establece la cabecera
            Dim tokenActual As String = Token
            request.Headers.Add("Authorization", $"Bearer {tokenActual}")

            ' El maximo tiempo de espera de la llamada
            request.Timeout = 20000

            ' Obtenemos un objeto Stream que prepara el envio de una peticion web
            Using dataStream As Stream = request.GetRequestStream()
                ' Envia el dato
                dataStream.Write(dataBytes, 0, dataBytes.Length)
            End Using

            ' Preparamos el objeto que contiene los datos que queremos que nos devuelva el  WebServices
            Dim state As RequestState = New RequestState(Comandos.CancelSale, deviceId, 0, numDocTeor, numTerminal, "", request)
            ' Recorded for the same 401 retry logic used by the other commands.
            state.TokenUsado = tokenActual
            state.Reintento401 = reintento401

            Log($"[{state.IdPeticion}] Enviando {state.Cmd} {request.Method} {uri.Uri.ToString()}")

            ' Hace el llamado asincrono..
            ThreadPool.RegisterWaitForSingleObject(request.BeginGetResponse(AddressOf ResponseCallback, state).AsyncWaitHandle, AddressOf TiempoAgotado, request, request.Timeout, True)

        Catch ex As Exception
            Dim msgError As String = ex.Message
            If ex.InnerException IsNot Nothing Then msgError += " " + ex.InnerException.Message
            Log($"Excepción cancelando el cobro: {msgError}")
            RaiseEvent Status($"Excepción cancelando el cobro: {ex.Message}")
            ' Releases the cancel flag, so a later cancel can be sent.
            FinalizarPeticionCancelacionCobro()
        End Try
    End Sub

    ''' <summary>
    ''' Starts a cash payout. The flow matches SendSaleAsync, except that it does not reset the
    ''' cancel flag, waits 20 seconds instead of 5 minutes, and reads the result as a Dispense
    ''' response.
    ''' </summary>
    Private Sub SendDispenseAsync(deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer, Optional continuacion As Boolean = False, Optional reintento401 As Boolean = False)
        Try
            If Not continuacion Then
                _Ocupado = True
                RaiseEvent InicioProcesoTransaccion()
            End If

            If String.IsNullOrEmpty(Token) Then
                Log("No hay token disponible. Se solicita autenticación.")
                SolicitarToken(Sub() SendDispenseAsync(deviceId, importe, numDocTeor, numTerminal, True, reintento401), Sub(_errorAuth) ErrorAutenticacionOperacion(Comandos.Dispense, _errorAuth))
                Exit Sub
            End If

            Log(New String("_"c, 32))
            Select Case deviceId
                Case "CashRecycler"
                    Log($"PAGO CON CAJÓN")
                Case "PaymentTerminal"
                    Log($"PAGO CON PASARELA")
                Case Else
                    Log($"PAGO CON {deviceId}")
            End Select

            RaiseEvent Status("Iniciando el pago...")

            Dim uri = New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/Dispense")
            Log(uri.Uri.ToString())

            ' The same cents rule as the charge applies: 5.999 becomes 599.9 and then 599.
            Dim body = New Sale() With {
                .deviceId = deviceId,
                .operationId = numDocTeor,
                .posId = numTerminal.ToString(),
                .amount = CInt(Math.Truncate(importe * 100))
                }
            Dim json As String = JsonConvert.SerializeObject(body)
            Log(json)
            Dim dataBytes As Byte() = Encoding.UTF8.GetBytes(json)

            Dim request As HttpWebRequest = WebRequest.Create(uri.Uri)
            request.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications

            ' Establece el método de la petición web a POST
            request.Method = "POST"

            ' Establece el tipo de content en la petición web
            request.ContentType = "application/json"

            ' Establece el tamaño del dato que se le va a enviar
            request.ContentLength = dataBytes.Length

            ' Establece la cabecera
            Dim tokenActual As String = Token
            request.Headers.Add("Authorization", $"Bearer {tokenActual}")

            ' El maximo tiempo de espera de la llamada
            request.Timeout = 20000

            ' Obtenemos un objeto Stream que prepara el envio de una peticion web
            Using dataStream As Stream = request.GetRequestStream()
                ' Envia el dato
                dataStream.Write(dataBytes, 0, dataBytes.Length)
            End Using

            ' Preparamos el objeto que contiene los datos que queremos que nos devuelva el  WebServices
            Dim state As RequestState = New RequestState(Comandos.Dispense, deviceId, importe, numDocTeor, numTerminal, "", request)
            state.TokenUsado = tokenActual
            state.Reintento401 = reintento401

            Log($"[{state.IdPeticion}] Enviando {state.Cmd} {request.Method} {uri.Uri.ToString()}")

            ' Hace el llamado asincrono..
            ThreadPool.RegisterWaitForSingleObject(request.BeginGetResponse(AddressOf ResponseCallback, state).AsyncWaitHandle, AddressOf TiempoAgotado, request, request.Timeout, True)

        Catch ex As Exception
            _Ocupado = False
            Dim msgError As String = ex.Message
            If ex.InnerException IsNot Nothing Then msgError += " " + ex.InnerException.Message
            Log($"Excepción iniciando el pago: {msgError}")
            RaiseEvent FinProcesoTransaccion(New Respuesta($"Excepción iniciando el proceso de pago: {ex.Message}"))
        End Try
    End Sub

    ''' <summary>
    ''' Starts a card refund of the operation identified by idDevolver, sent as orderId to the
    ''' CardRefund endpoint. The id is also kept in RequestState, so a 401 retry resends it
    ''' unchanged.
    ''' </summary>
    Private Sub SendRefundAsync(deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer, idDevolver As String, Optional continuacion As Boolean = False, Optional reintento401 As Boolean = False)
        Try
            If Not continuacion Then
                _Ocupado = True
                RaiseEvent InicioProcesoTransaccion()
            End If

            If String.IsNullOrEmpty(Token) Then
                Log("No hay token disponible. Se solicita autenticación.")
                SolicitarToken(Sub() SendRefundAsync(deviceId, importe, numDocTeor, numTerminal, idDevolver, True, reintento401), Sub(_errorAuth) ErrorAutenticacionOperacion(Comandos.Refund, _errorAuth))
                Exit Sub
            End If

            Log(New String("_"c, 32))
            Select Case deviceId
                Case "CashRecycler"
                    Log($"DEVOLUCIÓN CON CAJÓN")
                Case "PaymentTerminal"
                    Log($"DEVOLUCIÓN CON PASARELA")
                Case Else
                    Log($"DEVOLUCIÓN CON {deviceId}")
            End Select

            RaiseEvent Status("Iniciando la devolución...")

            Dim uri = New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/CardRefund")
            Log(uri.Uri.ToString())

            ' Same truncation to hundredths as the charge, with orderId added to the body.
            Dim body = New Refund() With {
                .deviceId = deviceId,
                .operationId = numDocTeor,
                .posId = numTerminal.ToString(),
                .amount = CInt(Math.Truncate(importe * 100)),
                .orderId = idDevolver
                }
            Dim json As String = JsonConvert.SerializeObject(body)
            Log(json)
            Dim dataBytes As Byte() = Encoding.UTF8.GetBytes(json)

            Dim request As HttpWebRequest = WebRequest.Create(uri.Uri)
            request.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications

            ' Establece el método de la petición web a POST
            request.Method = "POST"

            ' Establece el tipo de content en la petición web
            request.ContentType = "application/json"

            ' Establece el tamaño del dato que se le va a enviar
            request.ContentLength = dataBytes.Length

            ' Establece la cabecera
            Dim tokenActual As String = Token
            request.Headers.Add("Authorization", $"Bearer {tokenActual}")

            ' El maximo tiempo de espera de la llamada
            request.Timeout = 20000

            ' Obtenemos un objeto Stream que prepara el envio de una peticion web
            Using dataStream As Stream = request.GetRequestStream()
                ' Envia el dato
                dataStream.Write(dataBytes, 0, dataBytes.Length)
            End Using

            ' Preparamos el objeto que contiene los datos que queremos que nos devuelva el  WebServices
            Dim state As RequestState = New RequestState(Comandos.Refund, deviceId, importe, numDocTeor, numTerminal, idDevolver, request)
            state.TokenUsado = tokenActual
            state.Reintento401 = reintento401

            Log($"[{state.IdPeticion}] Enviando {state.Cmd} {request.Method} {uri.Uri.ToString()}")

            ' Hace el llamado asincrono..
            ThreadPool.RegisterWaitForSingleObject(request.BeginGetResponse(AddressOf ResponseCallback, state).AsyncWaitHandle, AddressOf TiempoAgotado, request, request.Timeout, True)

        Catch ex As Exception
            _Ocupado = False
            Dim msgError As String = ex.Message
            If ex.InnerException IsNot Nothing Then msgError += " " + ex.InnerException.Message
            Log($"Excepción iniciando la devolución: {msgError}")
            RaiseEvent FinProcesoTransaccion(New Respuesta($"Excepción iniciando el proceso de devolución: {ex.Message}"))
        End Try
    End Sub

    ''' <summary>
    ''' Reached only for a first 401. It asks SolicitarToken for a token different from the one just
    ''' refused, then resends the same command from the values kept in RequestState, flagged both as
    ''' a continuation and as the single retry. If the login fails, the command ends like any other
    ''' login failure.
    ''' </summary>
    Private Sub ReintentarTras401(estado As RequestState)
        Log($"[{estado.IdPeticion}] HTTP 401. Solicitando token para reintento único de {estado.Cmd}.")
        SolicitarToken(Sub()
                        Select Case estado.Cmd
                            Case Comandos.Sale
                                SendSaleAsync(estado.DeviceId, estado.Importe, estado.NumDocTeor, estado.NumTerminal, True, True)
                            Case Comandos.Dispense
                                SendDispenseAsync(estado.DeviceId, estado.Importe, estado.NumDocTeor, estado.NumTerminal, True, True)
                            Case Comandos.Refund
                                SendRefundAsync(estado.DeviceId, estado.Importe, estado.NumDocTeor, estado.NumTerminal, estado.IdDevol, True, True)
                            Case Comandos.CancelSale
                                SendCancelSaleAsync(estado.DeviceId, estado.NumDocTeor, estado.NumTerminal, True, True)
                        End Select
                    End Sub, Sub(_errorAuth) ErrorAutenticacionOperacion(estado.Cmd, _errorAuth), estado.TokenUsado)
    End Sub

    ''' <summary>
    ''' Completes every request. The thread-pool callback ends the async call, reads the body and
    ''' dispatches on state.Cmd. A success status is parsed into the command's response model. An
    ''' error status, an abort or a network failure arrives as WebException. Other exceptions go to
    ''' the final Catch. Every path ends by completing a login, raising FinProcesoTransaccion,
    ''' closing a cancel, or starting the single 401 retry.
    ''' </summary>
    Protected Sub ResponseCallback(ByVal ar As IAsyncResult)
        Dim state As RequestState = CType(ar.AsyncState, RequestState)

        ' Unknown properties and null values in a reply are ignored, so extra fields in the
        ' server's JSON do not make parsing fail.
        Dim settings As JsonSerializerSettings = New JsonSerializerSettings() _
        With {
            .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore,
            .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
            }
        Try
            ' Obtenemos el objeto response. Este objeto nos sirve para saber el estatus de la llmada al metodo de WebServices
            Dim response As HttpWebResponse = CType(state.Request.EndGetResponse(ar), HttpWebResponse)
            ' Obtenemos el Stream donde tenemos la respuesta del servidor

            Dim rta As String
            ' The status code is read before the Using block disposes the response.
            Dim httpStatus As Integer = CInt(response.StatusCode)
            Using response
                Using sr As StreamReader = New StreamReader(response.GetResponseStream())
                    rta = sr.ReadToEnd()
                End Using
            End Using
            Log($"[{state.IdPeticion}] {state.Cmd} HTTP {httpStatus} ({state.Cronometro.ElapsedMilliseconds} ms)")
            ' The login reply contains the token, so its body is never written to the log.
            If state.Cmd = Comandos.Auth Then
                Log($"[{state.IdPeticion}] Respuesta autenticación recibida (contenido omitido por seguridad)")
            Else
                Log($"[{state.IdPeticion}] Respuesta ({state.Cmd}): {rta}")
            End If

            Select Case state.Cmd
                Case Comandos.Auth
                    ' An empty body makes DeserializeObject return Nothing, which is handled just
                    ' below as a failed login.
                    Dim resp As LoginOkResponse = JsonConvert.DeserializeObject(Of LoginOkResponse)(rta, settings)
                    If resp Is Nothing Then
                        FinalizarErrorAutenticacion("La respuesta de la autenticación está vacía o no es válida")
                        Exit Sub
                    End If

                    ' A login needs result "OK" in any letter case plus a non-blank token.
                    ' Otherwise the result text, or a fixed message when it is blank, becomes the
                    ' error passed to every waiter.
                    If Not String.Equals(resp.result, "OK", StringComparison.OrdinalIgnoreCase) Then
                        FinalizarErrorAutenticacion(If(String.IsNullOrWhiteSpace(resp.result), "Autenticación rechazada", resp.result))
                        Exit Sub
                    End If

                    If String.IsNullOrWhiteSpace(resp.token) Then
                        FinalizarErrorAutenticacion("La autenticación no ha devuelto ningún token")
                        Exit Sub
                    End If

                    Dim tokenNuevo As String = resp.token
                    ' Strips a leading "Bearer " (7 characters), so the header is not doubled.
                    ' "Bearer abc" is stored as "abc" and later sent as "Bearer abc".
                    If tokenNuevo.StartsWith("Bearer ", StringComparison.InvariantCultureIgnoreCase) Then
                        tokenNuevo = tokenNuevo.Substring(7)
                    End If

                    Log($"Autenticación correcta. Token ID: {GetTokenIdentifier(tokenNuevo)}")
                    RaiseEvent Status("Autenticación correcta")
                    ' Wakes every queued command, and each resends its request on this callback
                    ' thread.
                    CompletarAutenticacion(tokenNuevo, Nothing)

                Case Comandos.Sale
                    ' A null reply or a missing result makes resp.result throw, and the final
                    ' Catch reports that as a charge error.
                    Dim resp As SaleOkResponse = JsonConvert.DeserializeObject(Of SaleOkResponse)(rta, settings)
                    If resp.result.ToUpper = "OK" Then
                        _Ocupado = False
                        RaiseEvent Status("Cobro realizado")
                        RaiseEvent FinProcesoTransaccion(New Respuesta(resp.totalDispensed, resp.totalNotDispensed, resp.totalDeposited, resp.extraData))
                    Else
                        _Ocupado = False
                        RaiseEvent Status("Error en el cobro")
                        ' A non-OK result is reported with its code, the text from
                        ' GetErrorDescription and the same totals that a successful reply would
                        ' carry.
                        RaiseEvent FinProcesoTransaccion(New Respuesta(resp.result, GetErrorDescription(state.Cmd, resp.result), resp.totalDispensed, resp.totalNotDispensed, resp.totalDeposited))
                    End If

                Case Comandos.Dispense
                    Dim resp As DispenseOkResponse = JsonConvert.DeserializeObject(Of DispenseOkResponse)(rta, settings)
                    If resp.result.ToUpper = "OK" Then
                        _Ocupado = False
                        RaiseEvent Status("Pago realizado")
                        ' A payout has no deposit, so 0 and no extraData are passed.
                        RaiseEvent FinProcesoTransaccion(New Respuesta(resp.totalDispensed, resp.totalNotDispensed, 0, Nothing))
                    Else
                        _Ocupado = False
                        RaiseEvent Status("Error en el pago")
                        RaiseEvent FinProcesoTransaccion(New Respuesta(resp.result, GetErrorDescription(state.Cmd, resp.result), resp.totalDispensed, resp.totalNotDispensed, 0))
                    End If

                Case Comandos.Refund
                    Dim resp As RefundOkResponse = JsonConvert.DeserializeObject(Of RefundOkResponse)(rta, settings)
                    If resp.result.ToUpper = "OK" Then
                        _Ocupado = False
                        RaiseEvent Status("Devolución realizada")
                        ' A refund reply carries only the refunded total and extraData. An error
                        ' reply carries only the code and its description.
                        RaiseEvent FinProcesoTransaccion(New Respuesta(resp.totalRefund, resp.extraData))
                    Else
                        _Ocupado = False
                        RaiseEvent Status("Error en la devolución")
                        RaiseEvent FinProcesoTransaccion(New Respuesta(resp.result, GetErrorDescription(state.Cmd, resp.result)))
                    End If

                Case Comandos.CancelSale
                    Dim resp As CancelSaleOkResponse = JsonConvert.DeserializeObject(Of CancelSaleOkResponse)(rta, settings)
                    ' CancelSale only acknowledges the request. The charge itself still ends
                    ' through its own Sale response and FinProcesoTransaccion.
                    If resp.result.ToUpper = "OK" Then
                        RaiseEvent Status("Cancelación del cobro solicitada")
                    Else
                        RaiseEvent Status($"Error al cancelar el cobro: {GetErrorDescription(state.Cmd, resp.result)}")
                    End If
                    ' Runs for OK and non-OK results alike, so the cancel flag is always released.
                    FinalizarPeticionCancelacionCobro()

            End Select

        Catch ex As Net.WebException
            ' La comunicación también entra por esta excepción cuando se recibe una respuesta de error al hacer la petición HTTP, como por ejemplo
            ' un codigo de error 400 (Bad Request).
            Dim response As HttpWebResponse = ex.Response
            ' ex.Response is Nothing for timeouts, aborts and connection failures. The log then
            ' shows ex.Status, for example RequestCanceled after TiempoAgotado aborts the request.
            Log($"[{state.IdPeticion}] {state.Cmd} error tras {state.Cronometro.ElapsedMilliseconds} ms: {If(response Is Nothing, ex.Status.ToString(), $"HTTP {CInt(response.StatusCode)} {response.StatusDescription}")}")

            Try
                Select Case state.Cmd
                    Case Comandos.Auth
                        Dim msgError As String = ""
                        ' The error text is built from the body. codigoError, or else result, is
                        ' used as the code and joined with messageError as "code - message". If
                        ' either is blank the other is used alone. If both are blank, or the body
                        ' does not parse, the HTTP status line is used.
                        If response IsNot Nothing Then
                            Using sr As StreamReader = New StreamReader(response.GetResponseStream())
                                Dim rta = sr.ReadToEnd()
                                Log($"Respuesta error autenticación: {rta}")
                                Dim resp As LoginErrorResponse = JsonConvert.DeserializeObject(Of LoginErrorResponse)(rta, settings)
                                If Not resp Is Nothing Then
                                    Dim code As String = ""
                                    If Not String.IsNullOrWhiteSpace(resp.codigoError) Then
                                        code = resp.codigoError
                                    ElseIf Not String.IsNullOrWhiteSpace(resp.result) Then
                                        code = resp.result
                                    End If
                                    msgError = resp.messageError
                                    If String.IsNullOrWhiteSpace(msgError) Then
                                        msgError = code
                                    ElseIf Not String.IsNullOrWhiteSpace(code) Then
                                        msgError = $"{code} - {msgError}"
                                    End If
                                End If
                            End Using
                            If String.IsNullOrWhiteSpace(msgError) Then msgError = $"HTTP {CInt(response.StatusCode)} {response.StatusDescription}"
                        Else
                            ' With no response, the login ends with the exception message. That
                            ' still counts as failure, because FinalizarErrorAutenticacion never
                            ' passes an empty text.
                            msgError = ex.Message
                        End If
                        FinalizarErrorAutenticacion(msgError)

                    Case Comandos.Sale, Comandos.Dispense, Comandos.Refund
                        Dim msgError As String = ""
                        If response IsNot Nothing Then
                            ' A 401 on the first attempt is retried once with a fresh token and
                            ' leaves here without raising any event. On the retried attempt it
                            ' becomes the final error.
                            If response.StatusCode = Net.HttpStatusCode.Unauthorized Then
                                If state.Reintento401 Then
                                    msgError = "HTTP 401 Unauthorized después de renovar la autenticación"
                                    Log($"[{state.IdPeticion}] {msgError}")
                                Else
                                    ReintentarTras401(state)
                                    Exit Sub
                                End If
                            Else
                                Dim body As String
                                Dim resp As GenericErrorResponse
                                Using sr As StreamReader = New StreamReader(response.GetResponseStream())
                                    body = sr.ReadToEnd()
                                End Using
                                resp = JsonConvert.DeserializeObject(Of GenericErrorResponse)(body, settings)
                                ' A body that parses to nothing falls back to the exception
                                ' message.
                                msgError = If(resp Is Nothing, ex.Message, resp.messageError)
                                Log($"[{state.IdPeticion}] Error {state.Cmd}: {msgError}")
                            End If
                        Else
                            msgError = ex.Message
                            Select Case state.Cmd
                                Case Comandos.Sale : Log($"Error en el cobro: {msgError}")
                                Case Comandos.Dispense : Log($"Error en el pago: {msgError}")
                                Case Else : Log($"Error en la devolución: {msgError}")
                            End Select
                            ' With no reply, for example after the 5-minute abort, a CancelSale
                            ' for the same operation is sent on another task.
                            ' IniciarCancelacionCobro ignores it if a cancel is already in flight.
                            If state.Cmd = Comandos.Sale Then Task.Run(Sub() IniciarCancelacionCobro(state.DeviceId, state.NumDocTeor, state.NumTerminal))
                        End If

                        ' The same prefixed text goes to both Status and FinProcesoTransaccion,
                        ' chosen by command.
                        Dim msgEvento As String
                        Select Case state.Cmd
                            Case Comandos.Sale : msgEvento = $"Error en el cobro: {msgError}"
                            Case Comandos.Dispense : msgEvento = $"Error en el pago: {msgError}"
                            Case Else : msgEvento = $"Error en la devolución: {msgError}"
                        End Select
                        RaiseEvent Status(msgEvento)
                        _Ocupado = False
                        RaiseEvent FinProcesoTransaccion(New Respuesta(msgEvento))

                    Case Comandos.CancelSale
                        Dim msgError As String = ""
                        If response IsNot Nothing Then
                            ' Mirrors the other commands' 401 handling, but a second 401 closes
                            ' the cancel request instead of raising FinProcesoTransaccion.
                            If response.StatusCode = Net.HttpStatusCode.Unauthorized Then
                                If state.Reintento401 Then
                                    msgError = "HTTP 401 Unauthorized después de renovar la autenticación"
                                    Log($"[{state.IdPeticion}] {msgError}")
                                    RaiseEvent Status($"Error cancelando el cobro: {msgError}")
                                    FinalizarPeticionCancelacionCobro()
                                    Exit Sub
                                End If

                                ReintentarTras401(state)
                                Exit Sub
                            End If

                            Dim body As String
                            Dim resp As GenericErrorResponse
                            Using sr As StreamReader = New StreamReader(response.GetResponseStream())
                                body = sr.ReadToEnd()
                            End Using
                            resp = JsonConvert.DeserializeObject(Of GenericErrorResponse)(body, settings)
                            msgError = If(resp Is Nothing, ex.Message, resp.messageError)
                            ' resp?.result avoids a null access when the body does not parse into
                            ' an object.
                            Log($"Error cancelando el cobro: {resp?.result} {msgError}")
                        Else
                            msgError = ex.Message
                            Log($"Error cancelando el cobro: {msgError}")
                        End If

                        RaiseEvent Status($"Error cancelando el cobro: {msgError}")
                        FinalizarPeticionCancelacionCobro()
                End Select
            Finally
                ' Disposed on every path of the inner block, including the Exit Sub after a retry
                ' is started.
                If response IsNot Nothing Then response.Dispose()
            End Try

        Catch ex As Exception
            ' Reached for failures outside WebException, such as a reply with no result. The
            ' command is closed the same way as a network error, including the automatic cancel
            ' after a failed charge.
            Dim msgError As String = ex.Message
            Log($"{msgError}")
            Select Case state.Cmd
                Case Comandos.Auth
                    FinalizarErrorAutenticacion(msgError)

                Case Comandos.Sale, Comandos.Dispense, Comandos.Refund
                    If state.Cmd = Comandos.Sale Then Task.Run(Sub() IniciarCancelacionCobro(state.DeviceId, state.NumDocTeor, state.NumTerminal))
                    _Ocupado = False
                    Dim msgEvento As String
                    Select Case state.Cmd
                        Case Comandos.Sale : msgEvento = $"Error en el cobro: {msgError}"
                        Case Comandos.Dispense : msgEvento = $"Error en el pago: {msgError}"
                        Case Else : msgEvento = $"Error en la devolución: {msgError}"
                    End Select
                    RaiseEvent FinProcesoTransaccion(New Respuesta(msgEvento))

                Case Comandos.CancelSale
                    RaiseEvent Status($"Error cancelando el cobro: {msgError}")
                    FinalizarPeticionCancelacionCobro()
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Maps a middleware result code to a Spanish text and returns it as "[code] text". For
    ''' example, "BUSY" gives "[BUSY] Dispositivo ocupado con otra operación." Two codes depend on
    ''' cmd: INCOMPLETE_TRANSACTION means a partial payout for Sale but no charge to cancel for
    ''' CancelSale, and NACK has its own text for Dispense.
    ''' </summary>
    Private Function GetErrorDescription(cmd As Comandos, result As String) As String
        Dim strRta As String
        Select Case result
            Case "OK" : strRta = "Resultado correcto."
            Case "CLAIMED" : strRta = "Dispositivo en uso por otro TPV."
            Case "DEVICE_NEEDED" : strRta = "Dispositivo no especificado."
            Case "DEVICE_UNKNOWN" : strRta = "Dispositivo desconocido."
            Case "BUSY" : strRta = "Dispositivo ocupado con otra operación."
            Case "DEVICE_NON_INITIALIZED" : strRta = "Dispositivo no inicializado."
            Case "CASH_REGISTER_OPEN_REQUIRED" : strRta = "Es necesario ejecutar el comando CASH_REGISTER_OPEN que se podrá ejecutar desde la aplicación POSApp de Prosegur."
            Case "MISSED_PARAMETER" : strRta = "Faltan uno o más parámetros de entrada."
            Case "INVALID_AMOUNT" : strRta = "El importe especificado no es válido."
            Case "TRANSACTION_IN_PROGRESS" : strRta = "Ya hay otra operación en curso."
            Case "CANCELLED" : strRta = "El pago se canceló."
            Case "CASH_SHORTAGE" : strRta = "No hay suficiente efectivo en la máquina para completar el pago. Revisar los totales depositados, dispensados y por dispensar."
            Case "INCOMPLETE_TRANSACTION"
                If cmd = Comandos.Sale Then
                    strRta = "Se intentó dispensar efectivo, pero por algún motivo no se pudo completar. Se distribuyó una cantidad parcial. Revisar los totales depositados, dispensados y por dispensar."
                ElseIf cmd = Comandos.CancelSale Then
                    strRta = "No hay ningún cobro en curso para cancelar."
                Else
                    strRta = "Error"
                End If
            Case "NO_TRANSACTION_IN_PROGRESS" : strRta = "No hay ningún cobro en curso para cancelar."
            Case "NACK"
                If cmd = Comandos.Dispense Then
                    strRta = "No es posible realizar pagos de efectivo desde la pasarela."
                Else
                    strRta = "No ha sido posible completar la operación"
                End If
            Case "ERROR_GENERIC" : strRta = "Error al procesar la información."
            Case "TRANSACTION_ERROR" : strRta = "Error en la transacción."
            Case "CASHLOGY_ERROR" : strRta = "Error de Cashlogy."
            Case "card_declined" : strRta = "Tarjeta rechazada."
            Case "card_issue" : strRta = "Error de tarjeta."
            Case "wrong_pin" : strRta = "PIN incorrecto."
            Case Else : strRta = "Error desconocido."
        End Select
        Return $"[{result}] {strRta}"
    End Function

    ''' <summary>
    ''' Appends one timestamped line when logging is on. Any error, including a Nothing FILog, is
    ''' swallowed, so logging cannot interrupt a request.
    ''' </summary>
    Private Sub Log(s As String)
        If LogActivo Then
            Try
                SyncLock ObjBloqueoLog
                    My.Computer.FileSystem.WriteAllText(FILog.FullName, $"{Date.Now:yyyy/MM/dd HH:mm:ss} {s}" + vbNewLine, True)
                End SyncLock
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Siempre devuelve TRUE para permitir el SSL
    ''' </summary>
    Private Function AcceptAllCertifications(ByVal sender As Object, ByVal certification As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Registered with executeOnlyOnce, so it runs once. timedOut is True only when request.Timeout
    ''' passed before the response signalled. Abort then makes EndGetResponse throw in
    ''' ResponseCallback, which treats it as a failure with no response.
    ''' </summary>
    Private Sub TiempoAgotado(estado As Object, timedOut As Boolean)
        If timedOut Then
            Dim req As HttpWebRequest = TryCast(estado, HttpWebRequest)
            If req IsNot Nothing Then req.Abort()
        End If
    End Sub

    ''' <summary>
    ''' Carries everything ResponseCallback needs to finish or resend one request: the command, its
    ''' original arguments, the HttpWebRequest, the token it was sent with, and whether it is
    ''' already the 401 retry.
    ''' </summary>
    Public Class RequestState
        Private _IdPeticion As String
        Private _Cronometro As Stopwatch
        Private _Cmd As Comandos
        Private _DeviceId As String
        Private _Importe As Decimal
        Private _NumDocTeor As String
        Private _NumTerminal As Integer
        Private _IdDevol As String
        Private _TokenUsado As String
        Private _Reintento401 As Boolean
        Private _Request As HttpWebRequest

        Public Sub New(cmd As Comandos, deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer, refDevolNoSeUsa As String, request As HttpWebRequest)
            ' Takes the first 8 of the 32 hex digits of a new GUID. It is used only to tag log
            ' lines.
            _IdPeticion = Guid.NewGuid().ToString("N").Substring(0, 8)
            ' Started after the body has been written, so the logged milliseconds cover the wait
            ' for the response.
            _Cronometro = Stopwatch.StartNew()
            _Cmd = cmd
            _DeviceId = deviceId
            _Request = request
            _Importe = importe
            _NumDocTeor = numDocTeor
            _NumTerminal = numTerminal
            ' refDevolNoSeUsa is stored as IdDevol, which ReintentarTras401 passes back to
            ' SendRefundAsync.
            _IdDevol = refDevolNoSeUsa
        End Sub

        Public ReadOnly Property IdPeticion As String
            Get
                Return _IdPeticion
            End Get
        End Property
        Public ReadOnly Property Cronometro As Stopwatch
            Get
                Return _Cronometro
            End Get
        End Property
        Public ReadOnly Property Cmd As Comandos
            Get
                Return _Cmd
            End Get
        End Property
        Public ReadOnly Property DeviceId As String
            Get
                Return _DeviceId
            End Get
        End Property
        Public ReadOnly Property Importe As Decimal
            Get
                Return _Importe
            End Get
        End Property
        Public ReadOnly Property NumDocTeor As String
            Get
                Return _NumDocTeor
            End Get
        End Property
        Public ReadOnly Property NumTerminal As Integer
            Get
                Return _NumTerminal
            End Get
        End Property
        Public ReadOnly Property IdDevol As String
            Get
                Return _IdDevol
            End Get
        End Property
        ''' <summary>
        ''' Set by the Send methods after construction. It stays Nothing for the login request.
        ''' </summary>
        Public Property TokenUsado As String
            Get
                Return _TokenUsado
            End Get
            Set(value As String)
                _TokenUsado = value
            End Set
        End Property
        ''' <summary>
        ''' False by default. It is True only on requests resent through ReintentarTras401, and it
        ''' stops a second retry.
        ''' </summary>
        Public Property Reintento401 As Boolean
            Get
                Return _Reintento401
            End Get
            Set(value As Boolean)
                _Reintento401 = value
            End Set
        End Property
        Public ReadOnly Property Request As HttpWebRequest
            Get
                Return _Request
            End Get
        End Property
    End Class
End Class
End Namespace
