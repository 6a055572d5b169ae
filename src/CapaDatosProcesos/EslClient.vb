' Fetches from an HTTP API by GET and retries transient failures. SendWithRetryAsync loops over
' attempts, and each attempt calls enviarPeticionAsync. That method runs one GET under a
' per-attempt timeout linked to the caller's token and wraps the status, headers, body and error
' reason in an ApiResponse. A 2xx answer returns at once. A 408, 429 or 5xx status, a
' TimeoutException or an HttpRequestException is retried after a linearly growing wait until
' maxReintentos retries are spent. Other statuses return as they are, caller cancellation is
' rethrown, and every attempt is logged through oLog.
Imports System.Net.Http
Imports System.Threading
Imports Newtonsoft.Json
Imports System.Net.Mime
Imports CapaUtil
Imports CapaDatosProcesos.ObraVel.Models

Partial Public Class EslClient
    Private ReadOnly httpClient As HttpClient
    Private ReadOnly baseUri As Uri
    Private ReadOnly shopId As String
    Private ReadOnly terminalId As String
    Private ReadOnly appName As String
    Private ReadOnly appCode As String
    Private ReadOnly clientId As String
    Private oLog As ILog
    Private ReadOnly timeout As TimeSpan
    ''' <summary>
    ''' Counts retries after the first attempt, so at most maxReintentos + 1 attempts run.
    ''' </summary>
    Private ReadOnly maxReintentos As Integer
    Private ReadOnly delay As TimeSpan

    ''' <summary>
    ''' Leaves the loop only by Return or Throw; pageNumber and methodName only feed the log.
    ''' Example with maxReintentos 2, delay 500 ms and every answer 503: attempt 1 waits 500 ms,
    ''' attempt 2 waits 1000 ms, and attempt 3 has intento 3 &gt; 2, so the 503 response is
    ''' returned.
    ''' </summary>
    Private Async Function SendWithRetryAsync(ByVal requestUrl As String, ByVal methodName As String, ByVal pageNumber As Integer, ByVal cancellationToken As CancellationToken) As Task(Of ApiResponse)
        Dim intento As Integer = 0

        Do
            intento += 1
            ' Set only by the two exception handlers, each of which assigns it before the wait
            ' after End Try.
            Dim esperaReintento As TimeSpan?

            Try
                Me.oLog.AnyadirMensaje(String.Format("Enviando petición ESL. Method: {0}. Página: {1}. Intento: {2}.", methodName, pageNumber, intento))

                Dim respuesta As ApiResponse = Await enviarPeticionAsync(requestUrl, cancellationToken)

                If respuesta.IsSuccess Then
                    Me.oLog.AnyadirMensaje(String.Format("Petición ESL correcta. Method: {0}. Página: {1}. Intento: {2}. Status API: {3}.", methodName, pageNumber, intento, respuesta.Status))
                    Return respuesta
                End If

                ' Waits here and jumps back with Continue Do, so this path never reaches the
                ' shared wait after End Try.
                If esReintentable(respuesta.Status) AndAlso intento <= Me.maxReintentos Then
                    Dim demora As TimeSpan = espera(intento)
                    Me.oLog.AnyadirMensaje(String.Format("La API ESL devolvió un error transitorio. Method: {0}. Página: {1}. Status API: {2}. Reintento {3}/{4} en {5} ms.", methodName, pageNumber, respuesta.Status, intento, Me.maxReintentos, CInt(demora.TotalMilliseconds)))
                    ' A cancellation during this wait is raised inside the Try, so the handler
                    ' below logs and rethrows it.
                    Await Task.Delay(demora, cancellationToken)
                    Continue Do
                End If

                Me.oLog.AnyadirMensaje(String.Format("La API ESL devolvió un error no recuperable. Method: {0}. Página: {1}. Status API: {2}. Respuesta: {3}.", methodName, pageNumber, respuesta.Status, respuesta.ResponseText))
                Return respuesta

            Catch ex As OperationCanceledException When cancellationToken.IsCancellationRequested
                Me.oLog.AnyadirMensaje(String.Format("Petición ESL cancelada por el llamador. Method: {0}. Página: {1}.", methodName, pageNumber))
                Throw

            Catch ex As TimeoutException
                If intento > Me.maxReintentos Then
                    Me.oLog.AnyadirMensaje(String.Format("Timeout agotado en petición ESL. Method: {0}. Página: {1}. Intentos: {2}. {3}", methodName, pageNumber, intento, ex.Message))
                    Throw
                End If

                esperaReintento = espera(intento)
                Me.oLog.AnyadirMensaje(String.Format("Timeout en petición ESL. Method: {0}. Página: {1}. Reintento {2}/{3} en {4} ms. {5}", methodName, pageNumber, intento, Me.maxReintentos, CInt(esperaReintento.Value.TotalMilliseconds), ex.Message))

            Catch ex As HttpRequestException
                If intento > Me.maxReintentos Then
                    Me.oLog.AnyadirMensaje(String.Format("Error HTTP agotando reintentos en petición ESL. Method: {0}. Página: {1}. Intentos: {2}. {3}", methodName, pageNumber, intento, ex.Message))
                    Throw
                End If

                esperaReintento = espera(intento)
                Me.oLog.AnyadirMensaje(String.Format("Error HTTP en petición ESL. Method: {0}. Página: {1}. Reintento {2}/{3} en {4} ms. {5}", methodName, pageNumber, intento, Me.maxReintentos, CInt(esperaReintento.Value.TotalMilliseconds), ex.Message))
            End Try

            ' This wait sits outside the Try, so a cancellation here propagates without the
            ' cancellation log line.
            If esperaReintento.HasValue Then
                Await Task.Delay(esperaReintento.Value, cancellationToken)
            End If
        Loop
    End Function
    ''' <summary>
    ''' One GET of the API with the client's timeout; the answer's body is read as the API's response
    ''' (or kept as text when it is not one). A request that runs out of time throws TimeoutException.
    ''' </summary>
    Private Async Function enviarPeticionAsync(ByVal requestUrl As String, ByVal cancellationToken As CancellationToken) As Task(Of ApiResponse)
        ' The linked source cancels the GET when either the caller cancels or the per-attempt
        ' timeout elapses.
        Using limite As CancellationTokenSource = CancellationTokenSource.CreateLinkedTokenSource(cancellationToken)
            limite.CancelAfter(Me.timeout)
            Dim mensaje As HttpResponseMessage
            Try
                mensaje = Await Me.httpClient.GetAsync(New Uri(Me.baseUri, requestUrl), limite.Token)
            Catch ex As OperationCanceledException When Not cancellationToken.IsCancellationRequested
                Throw New TimeoutException(String.Format("{0} ({1} ms)", requestUrl, CInt(Me.timeout.TotalMilliseconds)), ex)
            End Try
            Using mensaje
                Dim texto As String = Await mensaje.Content.ReadAsStringAsync()
                ' Keeps the status as numeric text, which IsSuccess and esReintentable parse back.
                ' The error text is the reason phrase only for non-2xx codes.
                Dim respuesta As New ApiResponse(CInt(mensaje.StatusCode), mensaje.Headers.ToString(), texto, If(mensaje.IsSuccessStatusCode, "", mensaje.ReasonPhrase))
                Try
                    ' Parsed only to copy method and timestamp. A body that is not JSON is
                    ' swallowed by the empty catch, so the caller still gets the status and the
                    ' raw text.
                    Dim leida As ApiResponse = JsonConvert.DeserializeObject(Of ApiResponse)(texto)
                    If leida IsNot Nothing Then
                        respuesta.Method = leida.Method
                        respuesta.Timestamp = leida.Timestamp
                    End If
                Catch ex As JsonException
                End Try
                Return respuesta
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A status worth retrying: request timeout, too many requests, or a server error.
    ''' </summary>
    Private Shared Function esReintentable(ByVal status As String) As Boolean
        Dim Codigo As Integer
        If Not Integer.TryParse(status, Codigo) Then Return False
        ' Non-numeric text is never retryable. For example, 503 and 429 retry, but 404 does not.
        Return Codigo = 408 OrElse Codigo = 429 OrElse Codigo >= 500
    End Function

    ''' <summary>
    ''' The wait before a retry: the client's delay times the attempt number.
    ''' </summary>
    Private Function espera(ByVal intento As Integer) As TimeSpan
        ' Grows linearly: with a delay of 500 ms, attempt 3 waits 1500 ms.
        Return TimeSpan.FromMilliseconds(Me.delay.TotalMilliseconds * intento)
    End Function
End Class
