Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports System.Collections.ObjectModel
Imports System.Net.Http
Imports System.Net.Http.Json
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports PasarelasModel.GlobalPayments

Imports CapaUtil

Imports CapaDatosProcesos.PasarelasPago.Impresion


#Region "GlobalPayments"

Partial Public Class GlobalPaymentsGateway
    Inherits GatewayBase

    ''' <summary>
    ''' Respuestas de Global Webpayment
    ''' </summary>
    Private ReadOnly ResultadosGWP As ReadOnlyDictionary(Of Integer, String)

    ''' <summary>
    ''' Descriptions of the cancel request's answer, keyed by HTTP status code. They are used only
    ''' to word the log line, and a code with no entry is logged by its status name.
    ''' </summary>
    Private ReadOnly CancelStatus As ReadOnlyDictionary(Of Integer, String)

    ''' <summary>
    ''' Set through Printer and read through PrinterDevice. Ejecutar skips its own calls when it is
    ''' Nothing.
    ''' </summary>
    Private _printer As IDevicePrinter

    ''' <summary>
    ''' Outcome of the last operation, replaced on every Ejecutar call. It is Nothing until the
    ''' first call, and GetStatusMessage turns that into "".
    ''' </summary>
    Private _currentResult As PaymentGatewayManager.PaymentData

    ''' <summary>
    ''' Timeout for the short calls: creating a transaction, the version check and cancelling.
    ''' </summary>
    Private ReadOnly Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP As TimeSpan

    ''' <summary>
    ''' Timeout for the payment or refund call, which lasts while the customer is at the card
    ''' reader.
    ''' </summary>
    Private ReadOnly Web_request_timeout_ModoMulti_ComandoPayment_KWP As TimeSpan


#Region " WebApiJson "

    Public Const ApplicationId As String = "YOUR_APP_ID"
    Public Const ApplicationKey As String = "YOUR_APP_KEY"

    ''' <summary>
    ''' Sent as the Accept header of every client that CreateRequestUriAsync_KWP builds.
    ''' </summary>
    Private Const CONTENT_TYPE As String = "application/json"

    Private Const REQUEST_URI_VERSION As String = "/v1/getVersion"
    Private Const REQUEST_URI_CREATE_TRANSACTION As String = "/v1/createTransaction"
    Private Const REQUEST_URI_CANCEL_TRANSACTION As String = "/v1/cancelTransaction"
    Private Const REQUEST_URI_GET_TRANSACTION As String = "/v1/getTransaction"

    Private Const REQUEST_URI_PAYMENT As String = "/v1/payment"
    Private Const REQUEST_URI_REFUND As String = "/v1/refund"

    Private Const REQUEST_URI_PRINT_RECEIPT_COPY As String = "/v1/printReceiptCopy"

    ''' <summary>
    ''' Host and port used when the constructor's Servidor is empty or gives no valid port.
    ''' </summary>
    Private Const LOCALHOST_SERVER_URL As String = "127.0.0.1"
    Private Const PORT As Integer = 3000

#End Region

    ''' <summary>
    ''' Base address built once in the constructor and shared by every client.
    ''' </summary>
    Private ReadOnly _serverUri As Uri

    Private ReadOnly _imprimirTransactionIDEnComprobanteAlfa_GWP As TipoImpresionUnReciboEnVenta
    Private ReadOnly _forzarPrinterAlfaEnWeb_GWP As TipoImpresionUnReciboEnVenta

    Private Log As ILog


    ''' <summary>
    ''' One instance per payment or refund, built by ProcessPayment or ProcessRefund. Ejecutar keeps
    ''' it in _operacionEnCurso while it runs, so SetCardReaderEnabled can read its TransactionId.
    ''' </summary>
    Friend NotInheritable Class OperationContext

        ''' <summary>
        ''' Empty until the payment app creates the transaction; SetCardReaderEnabled only cancels
        ''' once it is set.
        ''' </summary>
        Public TransactionId As String
        Public Operation As PaymentGatewayManager.Operacion
        Public Amount As Decimal
        ''' <summary>
        ''' The original sale's transaction number, sent only with refunds.
        ''' </summary>
        Public TransactionNumber As String
        ''' <summary>
        ''' Copied into the final result's Reference on success; it is not sent to the payment app.
        ''' </summary>
        Public Reference As String
        ''' <summary>
        ''' Gives the operation the gateway's clients, timeouts, log and display.
        ''' </summary>
        Public Gateway As GlobalPaymentsGateway

        ''' <summary>
        ''' Crea la transacción, envía el pago o la devolución y devuelve la respuesta final.
        ''' </summary>
        ''' <returns></returns>
        Public Async Function ExecuteOperationAsync() As Task(Of PaymentGatewayManager.PaymentData)

            Dim _respuesta As PaymentGatewayManager.PaymentData

            ' The web defaults use camelCase names and case-insensitive matching when reading, so
            ' the app's JSON maps onto the model properties.
            Dim options = JsonSerializerOptions.Web

            Dim CreateTransactionResponseJsonObject As CreateTransactionResponse

            ' The first client uses the short timeout, because creating a transaction does not
            ' wait on the customer.
            Using CustomerHttpClientRequest As HttpClient = Gateway.CreateRequestUriAsync_KWP(Gateway.Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP)

                Dim Resp_ctt As HttpResponseMessage = Await CustomerHttpClientRequest.GetAsync("/v1/createTransaction")

                Dim responseContentText As String
                ' An empty string means HTTP success, and any text is the error. That text is
                ' returned in CardNumber without setting Completed, as on every failure path
                ' below.
                responseContentText = Await Gateway.PostProcesarAsync(Resp_ctt, "")

                If responseContentText.Length > 0 Then ' ocurrio un error

                    Gateway.Log.AnyadirMensaje(String.Format(" Error creando Transacción: {0}", responseContentText))

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = responseContentText}

                    Return _respuesta

                End If

                Dim responseContent As String = Await Resp_ctt.Content.ReadAsStringAsync()

                ' Procesar la respuesta
                CreateTransactionResponseJsonObject = JsonSerializer.Deserialize(Of CreateTransactionResponse)(responseContent, options)

                ' Deserialize yields Nothing for a JSON null body, and that case is reported as a
                ' failed creation.
                If CreateTransactionResponseJsonObject Is Nothing Then

                    Gateway.Log.AnyadirMensaje("Error en respuesta  al crear transacción")

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = "Error en respuesta  al crear transacción"}

                    Return _respuesta

                End If

            End Using

            Gateway.Log.AnyadirMensaje(String.Format("Transacción creada({0})", CreateTransactionResponseJsonObject.TransactionId))

            ' Stored on the context before the payment is sent, so switching the reader off from
            ' this point cancels this transaction.
            TransactionId = CreateTransactionResponseJsonObject.TransactionId

            ' The second client uses the longer timeout, because the app answers only after the
            ' customer acts at the card reader.
            Using requestHttp As HttpClient = Gateway.CreateRequestUriAsync_KWP(Gateway.Web_request_timeout_ModoMulti_ComandoPayment_KWP)

                Dim RespPayment As HttpResponseMessage

                Select Case Operation

                    Case PaymentGatewayManager.Operacion.Devolucion

                        Gateway.PrinterDevice.PrintMessage("Transacción creada. Enviando devolución")

                        ' Amounts are sent as whole cents, truncated: 12.345 becomes 1234.5 and
                        ' then 1234. The refund also names the original sale by TransactionNumber.
                        Dim refundRequestParams = New RefundRequestParams() With {
                                .Amount = Math.Floor(Amount * 100),
                                .TransactionId = CreateTransactionResponseJsonObject.TransactionId,
                                .TransactionNumber = TransactionNumber
                            }

                        ' OtherData.PrintReceipt is set to 0 for refunds only; the sale request
                        ' leaves it as built.
                        refundRequestParams.OtherData.PrintReceipt = 0

                        Dim RefundRequestParamsJson As String
                        ' Serialised here only to log the JSON; PostAsJsonAsync below serialises
                        ' the request again for sending.
                        RefundRequestParamsJson = Await CType(JsonContent.Create(refundRequestParams), HttpContent).ReadAsStringAsync()

                        Gateway.Log.AnyadirMensaje(String.Format("Enviando devolución: {0}", RefundRequestParamsJson))

                        RespPayment = Await requestHttp.PostAsJsonAsync("/v1/refund", refundRequestParams)

                    Case Else

                        Gateway.PrinterDevice.PrintMessage("Transacción creada. Enviando pago")

                        ' Cents are truncated the same way as for the refund, and a sale sends no
                        ' transaction number.
                        Dim paymentRequestParams = New PaymentRequestParams() With {
                            .Amount = Math.Floor(Amount * 100),
                            .TransactionId = CreateTransactionResponseJsonObject.TransactionId
                            }

                        Dim PaymentRequestParamsJson As String
                        PaymentRequestParamsJson = Await CType(JsonContent.Create(paymentRequestParams), HttpContent).ReadAsStringAsync()

                        Gateway.Log.AnyadirMensaje(String.Format("Enviando venta: {0}", PaymentRequestParamsJson))

                        RespPayment = Await requestHttp.PostAsJsonAsync("/v1/payment", paymentRequestParams)

                End Select

                ' Procesar la respuesta

                Dim responseContentpayment As String

                ' Same check as after creation: a non-success HTTP answer gives the app's error
                ' text.
                responseContentpayment = Await Gateway.PostProcesarAsync(RespPayment, "")

                If responseContentpayment.Length > 0 Then ' hubo un error

                    Gateway.Log.AnyadirMensaje(String.Format("Respuesta de pago Http: {0}", responseContentpayment))

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = responseContentpayment}

                    Return _respuesta

                End If

                Gateway.Log.AnyadirMensaje("Respuesta de pago Http succesfull")

                Dim responseContentPay As String = Await RespPayment.Content.ReadAsStringAsync()

                ' Malformed JSON throws here instead of returning Nothing. The exception reaches
                ' Ejecutar's Catch, which turns its message into the result.
                Dim payRespData = JsonSerializer.Deserialize(Of PaymentResponse)(responseContentPay, options)
                Gateway.PrinterDevice.PrintMessage("Respuesta de pago descodificada")
                Gateway.Log.AnyadirMensaje("Respuesta de pago descodificada")

                If payRespData Is Nothing Then

                    Gateway.Log.AnyadirMensaje("Error Procesando respuesta payRespData = nothing")

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = "Error Procesando respuesta"}

                    Return _respuesta

                End If

                Gateway.Log.AnyadirMensaje("Respuesta de pago recibida")

                ' Result 100 is the only value taken as accepted. Otherwise the Status code is
                ' looked up in ResultadosGWP for a description, and a missing entry gives the
                ' generic text.
                If payRespData.Result <> 100 Then

                    Dim status As Integer = payRespData.Status
                    Dim desc_estado As String = Nothing

                    Gateway.ResultadosGWP.TryGetValue(status, desc_estado)

                    If desc_estado IsNot Nothing Then

                        _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = desc_estado}

                    Else

                        _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = "Error desconocido en respuesta pago"}

                    End If

                    Return _respuesta

                End If

                'Proceso de Mapeado

                _respuesta = KVR_respuesta_OK(payRespData, Reference)

            End Using

            ' Reached only with the mapped answer, because every failure has already returned.
            Return _respuesta

        End Function

    End Class


    ''' <summary>
    ''' The operation in progress, so that switching the card reader off can cancel it.
    ''' </summary>
    Private _operacionEnCurso As OperationContext

    ''' <summary>
    ''' Servidor is the payment app's address as "host" or "host:port" (port 3000 when none is
    ''' given; this machine when empty). The two receipt settings are the gateway row's customer and
    ''' merchant receipt settings.
    ''' </summary>
    Public Sub New(ByVal Servidor As String, ByVal log As ILog, ByVal reciboCliente As TipoImpresionUnReciboEnVenta, ByVal reciboEstablecimiento As TipoImpresionUnReciboEnVenta)
        Me.Log = log
        _imprimirTransactionIDEnComprobanteAlfa_GWP = reciboCliente
        _forzarPrinterAlfaEnWeb_GWP = reciboEstablecimiento

        Dim host As String = If(String.IsNullOrWhiteSpace(Servidor), LOCALHOST_SERVER_URL, Servidor.Trim())
        Dim puerto As Integer = PORT
        Dim partes() As String = host.Split(":"c)
        ' A port that is not a number, or a text with more than one colon, keeps the whole text as
        ' the host and uses port 3000. The Else is needed because a failed TryParse leaves puerto
        ' at 0.
        If partes.Length = 2 AndAlso Integer.TryParse(partes(1), puerto) Then host = partes(0) Else puerto = PORT
        ' Plain http; every request path is resolved against this base.
        _serverUri = New UriBuilder(Uri.UriSchemeHttp, host, puerto).Uri

        ' The payment waits for the customer at the card reader; creating the transaction does not.
        Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP = TimeSpan.FromSeconds(30)
        Web_request_timeout_ModoMulti_ComandoPayment_KWP = TimeSpan.FromMinutes(3)

        ' Both description tables start empty here, so lookups fall back to the generic message or
        ' the status name.
        ResultadosGWP = New ReadOnlyDictionary(Of Integer, String)(New Dictionary(Of Integer, String))
        CancelStatus = New ReadOnlyDictionary(Of Integer, String)(New Dictionary(Of Integer, String))
    End Sub

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return PaymentGatewayManager.TipoPasarela.GlobalPaymentAgnosticaTPV
        End Get
    End Property

    ''' <summary>
    ''' Write-only; the gateway reads the value back through PrinterDevice.
    ''' </summary>
    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
            _printer = value
        End Set
    End Property

    ''' <summary>
    ''' The display the operation's progress is shown on.
    ''' </summary>
    Friend ReadOnly Property PrinterDevice As IDevicePrinter
        Get
            Return _printer
        End Get
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _currentResult
        End Get
    End Property

    Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
        ' A sale carries no TransactionNumber. Ejecutar blocks until the app answers or a timeout
        ' elapses.
        Return Ejecutar(New OperationContext With {.Operation = PaymentGatewayManager.Operacion.Venta, .Amount = amount, .Reference = reference, .Gateway = Me})
    End Function

    ''' <summary>
    ''' The refund names the original sale by its transaction number (ProviderReference).
    ''' </summary>
    Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
        ' A missing original payment sends an empty transaction number instead of failing here.
        Return Ejecutar(New OperationContext With {.Operation = PaymentGatewayManager.Operacion.Devolucion, .Amount = amount, .Reference = reference,
                                                   .TransactionNumber = If(originalPayment Is Nothing, "", originalPayment.ProviderReference), .Gateway = Me})
    End Function

    ''' <summary>
    ''' Runs the operation off the caller's thread and keeps its answer as the current result. A
    ''' payment app that cannot be reached gives an unfinished result with the reason.
    ''' </summary>
    Private Function Ejecutar(operacion As OperationContext) As Boolean
        ' Published before running, so SetCardReaderEnabled, called while this blocks, can find
        ' the transaction.
        _operacionEnCurso = operacion
        Try
            ' Shows the operation and amount first, and is skipped when no display is set.
            PrinterDevice?.PrintOperation(operacion.Operation, operacion.Amount)
            ' Task.Run keeps the awaits off the caller's synchronisation context, so blocking on
            ' GetResult cannot wait on itself. GetResult rethrows the original exception rather
            ' than an AggregateException, so ex.Message below is the real reason.
            _currentResult = Task.Run(Function() operacion.ExecuteOperationAsync()).GetAwaiter().GetResult()
        Catch ex As Exception
            Log.AnyadirMensaje(String.Format("Error en la operación: {0}", ex.Message))
            ' Timeouts and connection failures arrive here, and their message becomes the reason
            ' for the unfinished result.
            _currentResult = New PaymentGatewayManager.PaymentData With {.CardNumber = ex.Message}
        Finally
            ' Cleared in every outcome, so a later switch-off of the reader sends no cancel.
            _operacionEnCurso = Nothing
        End Try
        ' Only results from KVR_respuesta_OK set Completed to True; every other result built in
        ' this class leaves it unset.
        PrinterDevice?.ReportStatus(_currentResult.Completed, GetStatusMessage())
        Return _currentResult.Completed
    End Function

    ''' <summary>
    ''' The answer's text when the operation went through; otherwise the reason it did not (the
    ''' unfinished results carry it in CardNumber).
    ''' </summary>
    Public Overrides Function GetStatusMessage() As String
        ' Before any operation there is no result, so the message is empty.
        If _currentResult Is Nothing Then Return ""
        If _currentResult.Completed Then Return _currentResult.ResponseText
        Return _currentResult.CardNumber
    End Function

    ''' <summary>
    ''' True when the payment app answers its version request.
    ''' </summary>
    Public Overrides Function IsConnected() As Boolean
        Try
            ' Uses the short timeout, with a fresh client per call that is disposed with the
            ' response.
            Using cliente As HttpClient = CreateRequestUriAsync_KWP(Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP)
                Using respuesta As HttpResponseMessage = Task.Run(Function() cliente.GetAsync(REQUEST_URI_VERSION)).GetAwaiter().GetResult()
                    ' A non-success status gives False without logging; only exceptions are
                    ' logged.
                    Return respuesta.IsSuccessStatusCode
                End Using
            End Using
        Catch ex As Exception
            Log.AnyadirMensaje(String.Format("Sin conexión con {0}: {1}", _serverUri, ex.Message))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Switching the reader off cancels the transaction in progress on the payment app.
    ''' </summary>
    Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
        ' Read once into a local, so Ejecutar's Finally clearing the field cannot change it
        ' between the check and the request.
        Dim operacion As OperationContext = _operacionEnCurso
        ' Does nothing when enabling, when no operation is running, or before the app has created
        ' the transaction.
        If enabled OrElse operacion Is Nothing OrElse String.IsNullOrEmpty(operacion.TransactionId) Then Return
        Using cliente As HttpClient = CreateRequestUriAsync_KWP(Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP)
            ' The cancel body carries only the transaction id. The call runs on the thread pool
            ' and blocks, like Ejecutar.
            Using respuesta As HttpResponseMessage = Task.Run(Function() cliente.PostAsJsonAsync(REQUEST_URI_CANCEL_TRANSACTION, New GetTransactionRequest With {.TransactionId = operacion.TransactionId})).GetAwaiter().GetResult()
                Dim descripcion As String = Nothing
                CancelStatus.TryGetValue(CInt(respuesta.StatusCode), descripcion)
                ' A status with no entry in CancelStatus is logged by its enum name, such as OK.
                Log.AnyadirMensaje(String.Format("Cancelación de {0}: {1}", operacion.TransactionId, If(descripcion, respuesta.StatusCode.ToString())))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' A client for the payment app's API, with the given timeout and JSON as the accepted answer.
    ''' </summary>
    Private Function CreateRequestUriAsync_KWP(timeout As TimeSpan) As HttpClient
        ' A new client per call, which callers dispose with Using. The timeout bounds each request
        ' made through it.
        Dim cliente As New HttpClient With {.BaseAddress = _serverUri, .Timeout = timeout}
        cliente.DefaultRequestHeaders.Accept.Add(New Headers.MediaTypeWithQualityHeaderValue(CONTENT_TYPE))
        Return cliente
    End Function

    ''' <summary>
    ''' "" when the answer is a success; otherwise the error the payment app returned (its ErrorMsg
    ''' or the HTTP status), after the given prefix.
    ''' </summary>
    Private Async Function PostProcesarAsync(respuesta As HttpResponseMessage, prefijo As String) As Task(Of String)
        ' Success returns "" without reading the body, leaving the body for the caller to
        ' deserialise.
        If respuesta.IsSuccessStatusCode Then Return ""
        Dim texto As String = Await respuesta.Content.ReadAsStringAsync()
        Dim errorMsg As ErrorMsg = Nothing
        Try
            ' A body that is not JSON is ignored, and the HTTP status is used instead.
            errorMsg = JsonSerializer.Deserialize(Of ErrorMsg)(texto, JsonSerializerOptions.Web)
        Catch ex As JsonException
        End Try
        If errorMsg IsNot Nothing AndAlso Not String.IsNullOrEmpty(errorMsg.ErrDescription) Then
            ' For example, ErrDescription "Timeout" with ErrCode 7 and an empty prefix gives
            ' "Timeout (7)". Without a description, a 404 gives "404 Not Found".
            Return String.Format("{0}{1} ({2})", prefijo, errorMsg.ErrDescription, errorMsg.ErrCode)
        End If
        Return String.Format("{0}{1} {2}", prefijo, CInt(respuesta.StatusCode), respuesta.ReasonPhrase)
    End Function

    ''' <summary>
    ''' The accepted operation as PaymentData, with the fields the Global Payments receipts print
    ''' (Ticket the authorisation, Phone the terminal, ShopName the AID, CustomerName and
    ''' ProviderReference the transaction number).
    ''' </summary>
    Private Shared Function KVR_respuesta_OK(respuesta As PaymentResponse, referencia As String) As PaymentGatewayManager.PaymentData
        ' Reads the details from Additional.TransData. An answer without them throws, and Ejecutar
        ' catches the exception.
        Dim datos As PaymentResponse.Transactiondata = respuesta.Additional.TransData
        Dim fecha As DateTime
        ' A missing or unparseable date, read with the current culture, falls back to the local
        ' time of mapping.
        If Not DateTime.TryParse(datos.TransactionDate, fecha) Then fecha = DateTime.Now

        ' The amount comes back from cents, so 1234 becomes 12.34. A TransactionType of "refund"
        ' in any case marks a refund, and anything else a sale. AppLabel is preferred over
        ' CardType for the label, and PIN authentication records "P" as the verification method.
        Return New PaymentGatewayManager.PaymentData With {
            .GatewayType = PaymentGatewayManager.TipoPasarela.GlobalPaymentAgnosticaTPV,
            .Operation = If(String.Equals(respuesta.TransactionType, "REFUND", StringComparison.OrdinalIgnoreCase), PaymentGatewayManager.Operacion.Devolucion, PaymentGatewayManager.Operacion.Venta),
            .Amount = respuesta.Amount / 100D,
            .OperationDate = fecha,
            .Completed = True,
            .Reference = referencia,
            .AuthCode = datos.AuthorizationNumber,
            .Ticket = datos.AuthorizationNumber,
            .CardNumber = datos.Card,
            .CardLabel = If(String.IsNullOrEmpty(datos.AppLabel), datos.CardType, datos.AppLabel),
            .MerchantId = datos.FucId,
            .TerminalId = datos.Terminal,
            .Phone = datos.Terminal,
            .ShopName = datos.AppId,
            .OperationNumber = respuesta.TransactionNumber,
            .CustomerName = respuesta.TransactionNumber,
            .ProviderReference = respuesta.TransactionNumber,
            .ResponseCode = datos.ResponseCode,
            .ResponseText = datos.Result,
            .Invoice = datos.Invoice,
            .VerificationMethod = If(datos.IsPinAuthenticated, "P", ""),
            .EntryMode = datos.CapturedMode.ToString(),
            .ReceiptPrinted = True}
    End Function

    Public Overrides Sub Dispose()
        ' Drops the operation in progress, so a later switch-off cancels nothing.
        _operacionEnCurso = Nothing
        MyBase.Dispose()
    End Sub
End Class

#End Region
