' Calls the payment app over HTTP with JSON bodies. Init, Pay, Refund and Print each pick a route
' and a body object and hand them to Enviar, which posts them, throws on a failed status and
' deserializes the reply. Calls share only the base address, the optional certificate and the
' cached TimeReference, which Init turns into its password. Print trims row texts in place before
' sending.
Imports CapaDatosProcesos.GlobalPayment.Print

Partial Public Class GlobalPaymentClient
    Implements IDisposable
    Const ContentTypeJson As String = "application/json"
    Const TransactionsPath As String = "v1/transactions/"
    Const ReportingPath As String = "v1/reporting/"
    ''' <summary>
    ''' Starts with a slash, so it resolves from the root of the base address. With a base path of
    ''' /api/, device calls reach /v1/device/, while transaction calls, lacking the slash, reach
    ''' /api/v1/transactions/.
    ''' </summary>
    Const DevicePath As String = "/v1/device/"
    Const MerchantUser As String = "COMERCIA"
    Const CertificateFileName As String = "tpv-certificate.cer"

    ''' <summary>
    ''' Cut lengths used with Recortar: 140 for a row's text alone, 40 for text beside rightText and
    ''' for rightText itself, and 10 for order ids.
    ''' </summary>
    Const MaxLineLength As Integer = 140
    Const MaxShortLength As Integer = 40
    Const MaxCodeLength As Integer = 10
    Const MaxMessageLength As Integer = 140


    Private _timeReference As TimeSpan
    Private ReadOnly _baseUri As Uri
    Private ReadOnly _log As CapaUtil.ILog
    Private ReadOnly _certificate As System.Security.Cryptography.X509Certificates.X509Certificate2
    Private _disposed As Boolean

    ''' <summary>
    ''' Formats now as yyMMddHH, keeps yyMMdd, appends 00 and parses that as a tick count. Nothing
    ''' for a TimeSpan is TimeSpan.Zero, so the check means not yet computed, and the first value is
    ''' then kept for this instance's life.
    ''' </summary>
    Private ReadOnly Property TimeReference As TimeSpan
        Get
            If _timeReference = Nothing Then
                Dim ticksTest As String = Format(Now, "yyMMddHH")

                Dim ticks As Long = 0
                Dim ticksStr As String = Mid(ticksTest, 1, 6) & "00"
                If Long.TryParse(ticksStr, ticks) = True Then
                    _timeReference = New TimeSpan(ticks)
                Else
                    _timeReference = New TimeSpan(0)
                End If
            End If

            Return _timeReference
        End Get
    End Property
    ''' <summary>
    ''' Newtonsoft.Json writes the public fields as the JSON keys user and password; only Init sends
    ''' this object.
    ''' </summary>
    <Serializable>
    Private Class UserPassword
        Public user As String
        Public password As String
    End Class



    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub

    ''' <summary>
    ''' baseUri is the payment app's address; its certificate (tpv-certificate.cer beside the
    ''' program), when present, is sent with every call.
    ''' </summary>
    Public Sub New(ByVal baseUri As Uri, ByVal log As CapaUtil.ILog)
        _baseUri = baseUri
        _log = log
        Dim rutaCertificado As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, CertificateFileName)
        If IO.File.Exists(rutaCertificado) Then _certificate = New System.Security.Cryptography.X509Certificates.X509Certificate2(rutaCertificado)
    End Sub

    ''' <summary>
    ''' Opens the session with the payment app: the merchant user and the day's key.
    ''' </summary>
    Public Function Init() As GlobalPayment.Model.InitResponse
        Return Enviar(Of GlobalPayment.Model.InitResponse)(DevicePath, New UserPassword With {.user = MerchantUser, .password = TimeReference.Ticks.ToString()})
    End Function

    Public Function Pay(ByVal orderId As String, ByVal amount As Decimal) As GlobalPayment.Model.TransactionResult
        Return Enviar(Of GlobalPayment.Model.TransactionResult)(TransactionsPath, New GlobalPayment.Model.PayParams With {.orderId = Recortar(orderId, MaxCodeLength), .amount = CDbl(amount)})
    End Function

    Public Function Refund(ByVal transactionId As String, ByVal amount As Decimal) As GlobalPayment.Model.TransactionResult
        Return Enviar(Of GlobalPayment.Model.TransactionResult)(TransactionsPath & "refund", New GlobalPayment.Model.RefundParams With {.transactionId = transactionId, .amount = CDbl(amount)})
    End Function

    ''' <summary>
    ''' Prints a document on the device's printer, its texts cut to what the printer takes.
    ''' </summary>
    Public Function Print(ByVal documento As PrintDocJSON) As GlobalPayment.Model.InitResponse
        ' Trims rows in place, so the caller's document is changed; rows whose type is IMAGE keep
        ' their text untouched.
        For Each linea As PrintDocLineJSON In documento.rows
            If linea.type <> PrintDocLineJSON.enumTipolinea.IMAGE.ToString() Then
                linea.text = Recortar(linea.text, If(String.IsNullOrEmpty(linea.rightText), MaxLineLength, MaxShortLength))
                linea.rightText = Recortar(linea.rightText, MaxShortLength)
            End If
        Next
        Return Enviar(Of GlobalPayment.Model.InitResponse)(DevicePath & "print", documento)
    End Function

    Private Shared Function Recortar(texto As String, largo As Integer) As String
        ' Nothing and short texts pass through unchanged; a 12-character order id with limit 10
        ' keeps its first 10 characters.
        If texto Is Nothing OrElse texto.Length <= largo Then Return texto
        Return texto.Substring(0, largo)
    End Function

    ''' <summary>
    ''' Posts the body as JSON and reads the answer; a refused call throws with the app's text.
    ''' </summary>
    Private Function Enviar(Of T)(ruta As String, cuerpo As Object) As T
        ' Makes a new handler and client for every call; disposing the client at the end of the
        ' Using also releases the handler.
        Dim manejador As New Net.Http.HttpClientHandler
        If _certificate IsNot Nothing Then manejador.ClientCertificates.Add(_certificate)
        Using cliente As New Net.Http.HttpClient(manejador) With {.BaseAddress = _baseUri, .Timeout = TimeSpan.FromMinutes(3)}
            Dim contenido As New Net.Http.StringContent(Newtonsoft.Json.JsonConvert.SerializeObject(cuerpo), Text.Encoding.UTF8, ContentTypeJson)
            ' Task.Run moves the async call to the thread pool before blocking, so its
            ' continuation does not need the caller's synchronization context.
            Using respuesta As Net.Http.HttpResponseMessage = Task.Run(Function() cliente.PostAsync(ruta, contenido)).GetAwaiter().GetResult()
                Dim texto As String = Task.Run(Function() respuesta.Content.ReadAsStringAsync()).GetAwaiter().GetResult()
                ' Any non-success status is logged when a log exists, then thrown with the numeric
                ' status and the body, or the reason phrase if the body is empty, for example "500
                ' Internal Server Error".
                If Not respuesta.IsSuccessStatusCode Then
                    _log?.AnyadirMensaje(String.Format("GLOBAL PAYMENT {0} {1}: {2}", ruta, CInt(respuesta.StatusCode), texto))
                    Throw New Net.Http.HttpRequestException(String.Format("{0} {1}", CInt(respuesta.StatusCode), If(String.IsNullOrEmpty(texto), respuesta.ReasonPhrase, texto)))
                End If
                Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(texto)
            End Using
        End Using
    End Function
End Class
