Imports System.Net.Http
Imports VellaLio.Taxes.SharedRenverelNet
Imports CapaDatosProcesos.Dojo.Model
Imports GuestPayData
Imports Newtonsoft.Json.Linq

Partial Public Class PaymentsenseGateway
    Inherits GatewayBase

    ''' <summary>
    ''' Set through Printer; every use goes through ?. so payments and refunds still run with no
    ''' printer and only skip the on-screen reports.
    ''' </summary>
    Private _impresora As IDevicePrinter
    ''' <summary>
    ''' RespuestaStartTransaction.location points under this host, followed by the request id.
    ''' </summary>
    Public Const GatewayHost As String = "connect.paymentsense.cloud"
    ''' <summary>
    ''' Used for the path whenever the constructor gets an empty or blank servidor.
    ''' </summary>
    Public Const TerminalId As String = "SP703Q95"
    Private ReadOnly _apiKey As String
    Private _intentos As Integer
    ''' <summary>
    ''' A new instance is built at the start of each payment or refund, so CurrentResult and
    ''' GetStatusMessage describe only the latest operation and are Nothing or empty before the
    ''' first one.
    ''' </summary>
    Private _datosPago As PaymentGatewayManager.PaymentData

    Private _tipoPasarela As PaymentGatewayManager.TipoPasarela
    Private _log As CapaUtil.ILog
    ''' <summary>
    ''' Reset at the start of every operation, so an earlier reader switch-off does not abort a new
    ''' transaction.
    ''' </summary>
    Private _forzarCierre As Boolean

    ''' <summary>
    ''' Read-only fields are set once when the gateway is built and shared by every request it
    ''' sends.
    ''' </summary>
    Private ReadOnly _jsonSettings As Newtonsoft.Json.JsonSerializerSettings
    ''' <summary>
    ''' Copied onto every request in Llamar; the Authorization entry is Basic over UTF-8
    ''' "login:apiKey".
    ''' </summary>
    Private ReadOnly _headers As Net.WebHeaderCollection
    Private _baseUri As Uri
    Private _transactionUri As Uri

    ''' <summary>
    ''' Fixed for the life of the instance, so switching between test and live needs a new gateway.
    ''' </summary>
    Private ReadOnly _modoPruebas As Boolean

    ''' <summary>
    ''' Receipts the gateway asks the terminal to print, from the row's print setting.
    ''' </summary>
    Private ReadOnly _imprimirComercio As Boolean
    Private ReadOnly _imprimirCliente As Boolean
    Private ReadOnly _generalConfig As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow
    Private Const PausaConsulta As Integer = 2000
    ''' <summary>
    ''' With PausaConsulta this allows at least 90 × 2 s = 180 s of waiting, plus the time of each
    ''' request, before the operation is given up.
    ''' </summary>
    Private Const MaxIntentos As Integer = 90

    ''' <summary>
    ''' apiKey and login (the installer) authenticate the calls, secretKey is the software house's
    ''' key, description names the till, servidor is the terminal's id (the sample one when empty).
    ''' modoPruebas sends everything to the service's test host.
    ''' </summary>
    Public Sub New(ByVal apiKey As String, ByVal login As String, ByVal secretKey As String, ByVal description As String, ByVal servidor As String,
                   ByVal imprimirComercio As Boolean, ByVal imprimirCliente As Boolean, ByVal generalConfig As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow,
                   ByVal modoPruebas As Boolean, ByVal log As CapaUtil.ILog)
        _apiKey = apiKey
        _imprimirComercio = imprimirComercio
        _imprimirCliente = imprimirCliente
        _generalConfig = generalConfig
        _modoPruebas = modoPruebas
        _log = log
        _tipoPasarela = PaymentGatewayManager.TipoPasarela.DojoPAC
        ' Null properties are left out of request bodies, and null JSON values leave the model's
        ' defaults in place when reading.
        _jsonSettings = New Newtonsoft.Json.JsonSerializerSettings With {.NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore}
        _headers = New Net.WebHeaderCollection From {
            {"Authorization", "Basic " & Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(login & ":" & apiKey))},
            {"Software-House-Id", secretKey},
            {"Installer-Id", login},
            {"Accept", "application/connect.v1+json"}}
        _baseUri = New Uri(String.Format("https://{0}.{1}{2}/pac/", login, If(modoPruebas, "test.", ""), GatewayHost))
        ' Resolves to .../pac/terminals/{id}/transactions; the id is trimmed before use.
        _transactionUri = New Uri(_baseUri, String.Format("terminals/{0}/transactions", If(String.IsNullOrWhiteSpace(servidor), TerminalId, servidor.Trim())))
    End Sub

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return _tipoPasarela
        End Get
    End Property

    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
            _impresora = value
        End Set
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _datosPago
        End Get
    End Property

    Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
        ' Amounts are sent in cents, and Decimal Math.Round rounds halves to even. For example,
        ' 12.345 becomes 1234.5 and then 1234, while 12.355 becomes 1236.
        Return Ejecutar(New PeticionVentaDojo With {.transactionType = "SALE", .amount = CInt(Math.Round(amount * 100D)), .currency = "EUR"}, PaymentGatewayManager.Operacion.Venta, amount, reference)
    End Function

    Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
        Return Ejecutar(New PeticionDevolucionDojo With {.transactionType = "REFUND", .amount = CInt(Math.Round(amount * 100D)), .currency = "EUR"}, PaymentGatewayManager.Operacion.Devolucion, amount, reference)
    End Function

    ''' <summary>
    ''' Sends the transaction to the terminal and reads its location until the terminal has a result.
    ''' </summary>
    Private Function Ejecutar(peticion As Object, operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String) As Boolean
        _forzarCierre = False
        _intentos = 0
        ' OperationDate holds local time until Leer replaces it with the terminal's
        ' transactionTime.
        _datosPago = New PaymentGatewayManager.PaymentData With {.GatewayType = _tipoPasarela, .Operation = operacion, .Amount = importe, .Reference = referencia, .OperationDate = DateTime.Now}
        _impresora?.PrintOperation(operacion, importe)
        Dim texto As String = Nothing
        ' A failed POST already has its ErrorText set by Llamar, so Terminar only records the
        ' failure and reports it.
        If Not Llamar(HttpMethod.Post, _transactionUri, Newtonsoft.Json.JsonConvert.SerializeObject(peticion, _jsonSettings), texto) Then Return Terminar(False)
        Dim inicio As RespuestaStartTransaction = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RespuestaStartTransaction)(texto, _jsonSettings)
        _datosPago.ProviderReference = inicio.requestId
        Dim ubicacion As Uri = If(String.IsNullOrEmpty(inicio.location), New Uri(_transactionUri.ToString() & "/" & inicio.requestId),
                                  New Uri(If(inicio.location.StartsWith("http", StringComparison.OrdinalIgnoreCase), inicio.location, "https://" & inicio.location)))
        ' The stop flag is checked only here, so a round already sleeping still sends its GET.
        Do While _intentos < MaxIntentos AndAlso Not _forzarCierre
            _intentos += 1
            ' The pause comes before the first poll too, so the terminal has time to start the
            ' transaction before it is queried.
            Threading.Thread.Sleep(PausaConsulta)
            If Not Llamar(HttpMethod.Get, ubicacion, Nothing, texto) Then Return Terminar(False)
            Dim respuesta As RespuestaDojo = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RespuestaDojo)(texto, _jsonSettings)
            ' Unknow means the terminal is still working; any other result ends the operation, and
            ' only OK counts as accepted.
            If respuesta IsNot Nothing AndAlso respuesta.ResultadoOperacion <> EnumResultadoTransaccion.Unknow Then
                Leer(respuesta)
                Return Terminar(respuesta.ResultadoOperacion = EnumResultadoTransaccion.OK)
            End If
            ' Messages from pending rounds are passed to the printer so the till shows the
            ' terminal's prompts while it waits.
            If respuesta IsNot Nothing AndAlso Not String.IsNullOrEmpty(respuesta.userMessage) Then _impresora?.PrintMessage(respuesta.userMessage)
        Loop
        ' Reached both when attempts run out and when SetCardReaderEnabled(False) stops the loop,
        ' and both get this text.
        _datosPago.ErrorText = "Tiempo de espera agotado"
        Return Terminar(False)
    End Function

    Private Sub Leer(respuesta As RespuestaDojo)
        With _datosPago
            .Operation = respuesta.TipoOperacion
            .AuthCode = respuesta.authCode
            .Ticket = respuesta.authCode
            .CardNumber = respuesta.primaryAccountNumber
            .CardLabel = respuesta.applicationLabel
            .ShopName = respuesta.applicationId
            .OperationNumber = respuesta.transactionNumber
            .ProviderReference = respuesta.transactionId
            .EntryMode = respuesta.paymentMethod
            .VerificationMethod = respuesta.cardHolderVerificationMethod
            .OperationDate = respuesta.transactionTime
            .ResponseText = respuesta.transactionResult
            .ResponseDetail = respuesta.userMessage
            ' Accepted operations keep ErrorText unset, so GetStatusMessage shows ResponseText for
            ' them.
            If respuesta.ResultadoOperacion <> EnumResultadoTransaccion.OK Then .ErrorText = respuesta.userMessage
            If respuesta.receiptLines IsNot Nothing Then
                Dim recibo As New Text.StringBuilder
                ' Customer lines come first and merchant lines follow, each added only when its
                ' constructor flag is on. If receiptLines is absent, ReceiptText is left as it
                ' was.
                If _imprimirCliente AndAlso respuesta.receiptLines.CUSTOMER IsNot Nothing Then
                    For Each linea As CUSTOMER In respuesta.receiptLines.CUSTOMER
                        recibo.AppendLine(linea.value)
                    Next
                End If
                If _imprimirComercio AndAlso respuesta.receiptLines.MERCHANT IsNot Nothing Then
                    For Each linea As MERCHANT In respuesta.receiptLines.MERCHANT
                        recibo.AppendLine(linea.value)
                    Next
                End If
                .ReceiptText = recibo
            End If
        End With
    End Sub

    Private Function Terminar(aceptada As Boolean) As Boolean
        ' Completed must be set before ReportStatus, because GetStatusMessage uses it to choose
        ' between ResponseText and ErrorText.
        _datosPago.Completed = aceptada
        _impresora?.ReportStatus(aceptada, GetStatusMessage())
        Return aceptada
    End Function

    ''' <summary>
    ''' One call with the gateway's headers; a refusal leaves the service's userMessage (or the HTTP
    ''' status), a failed connection its reason, in the result's ErrorText.
    ''' </summary>
    Private Function Llamar(metodo As HttpMethod, destino As Uri, cuerpo As String, ByRef respuesta As String) As Boolean
        Try
            ' A timeout surfaces as an exception and ends in the outer Catch, with its message as
            ' ErrorText.
            Using cliente As New HttpClient With {.Timeout = TimeSpan.FromSeconds(30)}
                Using peticion As New HttpRequestMessage(metodo, destino)
                    For Each clave As String In _headers.AllKeys
                        ' Headers are added without .NET's format checks, and one that is still
                        ' refused is skipped silently.
                        peticion.Headers.TryAddWithoutValidation(clave, _headers(clave))
                    Next
                    If cuerpo IsNot Nothing Then peticion.Content = New StringContent(cuerpo, Text.Encoding.UTF8, "application/json")
                    ' Running the async calls on the thread pool and blocking on the result keeps
                    ' a caller on a UI thread from waiting on its own context.
                    Using mensaje As HttpResponseMessage = Task.Run(Function() cliente.SendAsync(peticion)).GetAwaiter().GetResult()
                        ' The body is returned even on error, so callers and the log see the
                        ' service's reply.
                        respuesta = Task.Run(Function() mensaje.Content.ReadAsStringAsync()).GetAwaiter().GetResult()
                        If mensaje.IsSuccessStatusCode Then Return True
                        Dim fallo As RespuestaErrorHTTP = Nothing
                        Try
                            fallo = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RespuestaErrorHTTP)(respuesta, _jsonSettings)
                        Catch ex As Newtonsoft.Json.JsonException
                        End Try
                        ' Guarded because IsConnected can run before any operation has created a
                        ' result.
                        If _datosPago IsNot Nothing Then _datosPago.ErrorText = If(fallo IsNot Nothing AndAlso fallo.userMessage IsNot Nothing, fallo.userMessage, mensaje.ReasonPhrase)
                        _log.AnyadirMensaje(String.Format("DOJO {0} {1}: {2}", destino, CInt(mensaje.StatusCode), respuesta))
                        Return False
                    End Using
                End Using
            End Using
        Catch ex As Exception
            If _datosPago IsNot Nothing Then _datosPago.ErrorText = ex.Message
            _log.AnyadirMensaje(String.Format("DOJO {0}: {1}", destino, ex.Message))
            Return False
        End Try
    End Function

    Public Overrides Function GetStatusMessage() As String
        ' Before any operation there is no result, so the message is empty.
        If _datosPago Is Nothing Then Return ""
        If _datosPago.Completed Then Return _datosPago.ResponseText
        Return If(_datosPago.ErrorText, "")
    End Function

    ''' <summary>
    ''' True when the service lists the terminals of the account.
    ''' </summary>
    Public Overrides Function IsConnected() As Boolean
        Dim texto As String = Nothing
        ' Resolves to .../pac/terminals, and any failure leaves ErrorText on the current result if
        ' there is one.
        If Not Llamar(HttpMethod.Get, New Uri(_baseUri, "terminals"), Nothing, texto) Then Return False
        Dim terminales As TerminalsResponse = Newtonsoft.Json.JsonConvert.DeserializeObject(Of TerminalsResponse)(texto, _jsonSettings)
        Return terminales IsNot Nothing AndAlso terminales.terminals IsNot Nothing
    End Function

    ''' <summary>
    ''' Switching the reader off stops following the transaction in progress.
    ''' </summary>
    Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
        ' Only sets the flag; the polling loop notices it at its next check and gives up.
        _forzarCierre = Not enabled
    End Sub
End Class
