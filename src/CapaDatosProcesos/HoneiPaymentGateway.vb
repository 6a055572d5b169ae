Imports CapaUtil
Imports Newtonsoft.Json

Partial Public Class HoneiPaymentGateway
    Inherits GatewayBase

    ''' <summary>
    ''' Stays Nothing until Printer is assigned; Nuevo and Terminar skip printing while it is
    ''' Nothing.
    ''' </summary>
    Private _printer As IDevicePrinter

    ''' <summary>
    ''' Both base URLs end in a slash so that relative paths resolve under v1. Without the slash,
    ''' combining with Uri would replace the v1 segment.
    ''' </summary>
    Public Const ProductionBaseUrl As String = "https://api.honei.app/v1/"
    Public Const StagingBaseUrl As String = "https://staging.api.honei.app/v1/"
    Public Const ApiToken As String = "YOUR_HONEI_API_TOKEN"

    ''' <summary>
    ''' Always ProductionBaseUrl, as set in New; every request address, and the IsConnected probe,
    ''' is built from it.
    ''' </summary>
    Private ReadOnly _baseUrl As String
    ''' <summary>
    ''' Raised by one in Nuevo for each payment or refund started on this instance.
    ''' </summary>
    Private _operationId As Integer
    ''' <summary>
    ''' Replaced by Nuevo at the start of each operation, then filled in by Seguir, Llamar and
    ''' Terminar; Nothing until the first operation starts.
    ''' </summary>
    Private _currentResult As PaymentGatewayManager.PaymentData
    Private _gatewayType As PaymentGatewayManager.TipoPasarela
    Private _log As ILog
    ''' <summary>
    ''' Set by SetCardReaderEnabled(False) and cleared by Nuevo, so the abort of one operation does
    ''' not end the next one.
    ''' </summary>
    Private _cancelled As Boolean
    Private ReadOnly _jsonSettings As JsonSerializerSettings
    Private ReadOnly _headers As System.Net.WebHeaderCollection
    Private ReadOnly _paymentsUri As Uri
    Private ReadOnly _refundsUri As Uri

    ''' <summary>
    ''' Write-only: the printer can be assigned from outside but never read back.
    ''' </summary>
    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
            _printer = value
        End Set
    End Property

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return _gatewayType
        End Get
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _currentResult
        End Get
    End Property

    ''' <summary>
    ''' The abort address of the operation in progress, so that switching the reader off can stop it.
    ''' </summary>
    Private _abortUri As String
    ''' <summary>
    ''' Seguir waits 2000 ms before each status read and gives up once 180000 ms have passed, so one
    ''' operation gets at most about 90 reads.
    ''' </summary>
    Private Const PausaConsulta As Integer = 2000
    Private Const EsperaMaxima As Integer = 180000

    ''' <summary>
    ''' apiKey authenticates the calls; description names the till on Honei's side; secretKey is sent
    ''' as the device key of the requests.
    ''' </summary>
    Public Sub New(ByVal apiKey As String, ByVal description As String, ByVal secretKey As String, ByVal log As ILog)
        _log = log
        _gatewayType = PaymentGatewayManager.TipoPasarela.HoneiTPV
        _baseUrl = ProductionBaseUrl
        ' Null properties are left out of request bodies and ignored when reading answers.
        _jsonSettings = New JsonSerializerSettings With {.NullValueHandling = NullValueHandling.Ignore}
        _headers = New System.Net.WebHeaderCollection From {
            {"Authorization", "Bearer " & apiKey},
            {"X-Device-Id", description},
            {"X-Device-Key", secretKey}}
        _paymentsUri = New Uri(New Uri(_baseUrl), "payments")
        _refundsUri = New Uri(New Uri(_baseUrl), "refunds")
    End Sub

    ''' <summary>
    ''' Starts a payment of the amount and follows it until Honei reports how it ended.
    ''' </summary>
    Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
        Dim inicio As Honei.Model.RespuestaInitPayment = Nothing
        Nuevo(PaymentGatewayManager.Operacion.Venta, amount, reference)
        ' When the call fails or its answer reads as Nothing, Llamar has already put the reason in
        ' ErrorText, and Terminar reports the failure.
        If Not Enviar(_paymentsUri, New Honei.Model.PeticionVentaHonei With {.Amount = amount, .Currency = "EUR"}, inicio) Then Return Terminar(False)
        ' Kept as the provider reference so that a later ProcessRefund can name this payment in
        ' its address.
        _currentResult.ProviderReference = inicio.PaymentId
        ' Stored before polling starts, so switching the reader off during Seguir can post to it;
        ' Terminar clears it afterwards.
        _abortUri = inicio.PaymentAbortUrl
        Return Terminar(Seguir(inicio.PaymentStatusUrl))
    End Function

    ''' <summary>
    ''' Refunds the amount of the payment Honei knows as the original's ProviderReference.
    ''' </summary>
    Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
        Dim inicio As Honei.Model.RespuestaInitRefund = Nothing
        Nuevo(PaymentGatewayManager.Operacion.Devolucion, amount, reference)
        ' The original's ProviderReference becomes the last path segment, as in .../v1/refunds/
        ' followed by the id; with no original, the address ends in refunds/ with no id.
        Dim destino As New Uri(_refundsUri.ToString() & "/" & If(originalPayment Is Nothing, "", originalPayment.ProviderReference))
        If Not Enviar(destino, New Honei.Model.PeticionDevolucionHonei With {.Amount = amount}, inicio) Then Return Terminar(False)
        _currentResult.ProviderReference = inicio.RefundId
        _abortUri = inicio.RefundAbortUrl
        Return Terminar(Seguir(inicio.RefundStatusUrl))
    End Function

    Private Sub Nuevo(operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String)
        ' Cleared here so that an abort flag left over from an earlier operation does not end this
        ' one at once.
        _cancelled = False
        _operationId += 1
        _currentResult = New PaymentGatewayManager.PaymentData With {.GatewayType = _gatewayType, .Operation = operacion, .Amount = importe, .Reference = referencia, .OperationDate = DateTime.Now}
        _printer?.PrintOperation(operacion, importe)
    End Sub

    Private Function Terminar(completada As Boolean) As Boolean
        _currentResult.Completed = completada
        _abortUri = Nothing
        ' GetStatusMessage reads Completed, so Completed must be set above before the status is
        ' reported.
        _printer?.ReportStatus(completada, GetStatusMessage())
        Return completada
    End Function

    ''' <summary>
    ''' Reads the operation's status address until it leaves not_completed; True when completed.
    ''' </summary>
    Private Function Seguir(urlEstado As String) As Boolean
        Dim limite As DateTime = DateTime.Now.AddMilliseconds(EsperaMaxima)
        Do
            ' The sleep also comes before the first read, so even an immediate outcome takes at
            ' least 2 s to show up.
            Threading.Thread.Sleep(PausaConsulta)
            Dim respuesta As String = Nothing
            If Not Llamar(Net.Http.HttpMethod.Get, New Uri(urlEstado), Nothing, respuesta) Then Return False
            ' A missing status gives Nothing. A body that is not a JSON object throws out of this
            ' method, because nothing here catches it.
            Dim estadoTexto As String = CStr(Newtonsoft.Json.Linq.JObject.Parse(respuesta)("status"))
            Dim estado As Honei.Model.EnumResultadoTransaccion
            ' A status that is unknown, missing or not_completed keeps the loop going.
            If [Enum].TryParse(estadoTexto, estado) AndAlso estado <> Honei.Model.EnumResultadoTransaccion.not_completed Then
                _currentResult.ResponseText = estado.ToString()
                _currentResult.ResponseDetail = New HoneiPaymentResult(respuesta).RawResponse
                ' Any final state other than completed also becomes the error text, which
                ' GetStatusMessage then shows.
                If estado <> Honei.Model.EnumResultadoTransaccion.completed Then _currentResult.ErrorText = estado.ToString()
                Return estado = Honei.Model.EnumResultadoTransaccion.completed
            End If
        Loop While DateTime.Now < limite AndAlso Not _cancelled
        ' The loop ended without a final state: cancelled when SetCardReaderEnabled set the flag,
        ' otherwise timed_out.
        _currentResult.ErrorText = If(_cancelled, Honei.Model.EnumResultadoTransaccion.cancelled, Honei.Model.EnumResultadoTransaccion.timed_out).ToString()
        Return False
    End Function

    Private Function Enviar(Of T)(destino As Uri, peticion As Object, ByRef respuesta As T) As Boolean
        Dim texto As String = Nothing
        If Not Llamar(Net.Http.HttpMethod.Post, destino, JsonConvert.SerializeObject(peticion, _jsonSettings), texto) Then Return False
        respuesta = JsonConvert.DeserializeObject(Of T)(texto, _jsonSettings)
        ' Returns False both when the call fails and when the body deserializes to Nothing, so
        ' callers can use respuesta only on True.
        Return respuesta IsNot Nothing
    End Function

    ''' <summary>
    ''' One call to Honei with the gateway's headers. A refusal leaves Honei's message (or the HTTP
    ''' status) in the result's ErrorText; a failed connection its reason.
    ''' </summary>
    Private Function Llamar(metodo As Net.Http.HttpMethod, destino As Uri, cuerpo As String, ByRef respuesta As String) As Boolean
        Try
            ' A new client is made for each call, and each call is limited to 30 s.
            Using cliente As New Net.Http.HttpClient With {.Timeout = TimeSpan.FromSeconds(30)}
                Using peticion As New Net.Http.HttpRequestMessage(metodo, destino)
                    For Each clave As String In _headers.AllKeys
                        ' TryAddWithoutValidation copies the Bearer and device headers exactly as
                        ' given, without checking their format.
                        peticion.Headers.TryAddWithoutValidation(clave, _headers(clave))
                    Next
                    ' Only POST calls carry a JSON body; status reads send none.
                    If cuerpo IsNot Nothing Then peticion.Content = New Net.Http.StringContent(cuerpo, Text.Encoding.UTF8, "application/json")
                    ' Task.Run moves the async call onto the thread pool, so blocking on its
                    ' result does not wait on the caller's synchronization context.
                    Using mensaje As Net.Http.HttpResponseMessage = Task.Run(Function() cliente.SendAsync(peticion)).GetAwaiter().GetResult()
                        ' The body is read before the status check so that a refusal's error
                        ' message can be parsed below.
                        respuesta = Task.Run(Function() mensaje.Content.ReadAsStringAsync()).GetAwaiter().GetResult()
                        If mensaje.IsSuccessStatusCode Then Return True
                        Dim fallo As Honei.Model.RespuestaErrorHTTP = Nothing
                        Try
                            ' A body that is not JSON leaves fallo as Nothing, and the code falls
                            ' back to the HTTP reason phrase.
                            fallo = JsonConvert.DeserializeObject(Of Honei.Model.RespuestaErrorHTTP)(respuesta, _jsonSettings)
                        Catch ex As JsonException
                        End Try
                        ' This checks for Nothing because IsConnected can call before any
                        ' operation. For example, a 401 with a message body gives that message;
                        ' without one, it gives the reason phrase.
                        If _currentResult IsNot Nothing Then _currentResult.ErrorText = If(fallo IsNot Nothing AndAlso fallo.Message IsNot Nothing, fallo.Message, mensaje.ReasonPhrase)
                        _log.AnyadirMensaje(String.Format("HONEI {0} {1}: {2}", destino, CInt(mensaje.StatusCode), respuesta))
                        Return False
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Timeouts after 30 s and connection failures both end up here.
            If _currentResult IsNot Nothing Then _currentResult.ErrorText = ex.Message
            _log.AnyadirMensaje(String.Format("HONEI {0}: {1}", destino, ex.Message))
            Return False
        End Try
    End Function

    Public Overrides Function GetStatusMessage() As String
        If _currentResult Is Nothing Then Return ""
        ' For a completed operation this is the final status name set by Seguir.
        If _currentResult.Completed Then Return _currentResult.ResponseText
        Return If(_currentResult.ErrorText, "")
    End Function

    ''' <summary>
    ''' True when Honei's API answers at its base address.
    ''' </summary>
    Public Overrides Function IsConnected() As Boolean
        Dim respuesta As String = Nothing
        ' Any success status counts as connected. A failure overwrites the ErrorText of the last
        ' operation's result.
        Return Llamar(Net.Http.HttpMethod.Get, New Uri(_baseUrl), Nothing, respuesta)
    End Function

    ''' <summary>
    ''' Switching the reader off aborts the operation in progress.
    ''' </summary>
    Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
        ' Only switching the reader off does anything, and only while an operation has an abort
        ' address.
        If enabled OrElse String.IsNullOrEmpty(_abortUri) Then Return
        ' The flag is set before the abort call, so Seguir stops at its next check even if the
        ' abort POST fails; its result is ignored.
        _cancelled = True
        Dim respuesta As String = Nothing
        Llamar(Net.Http.HttpMethod.Post, New Uri(_abortUri), "{}", respuesta)
    End Sub
End Class
