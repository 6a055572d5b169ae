' Talks JSON over HTTP to the ecopayPOS card terminal service. The constructor turns a host or
' host:port address into a base URI that ends in the versioned API path. Sale and Refund post
' their bodies through Enviar, which logs every answer, throws on a non-success status and parses
' the body as a JSON object. IsAvailable probes the status route and turns any failure into False.
' Each call opens and disposes its own HttpClient, so no connection is kept between calls.
Imports CapaUtil

Partial Public Class EcopayPosClient : Implements IDisposable

    ' Constantes con los datos básicos de la conexión.
    Private Const JsonContentType As String = "application/json"
    Private Const DefaultToken As String = ""
    Private Const ApiVersion As Integer = 2
    Private Const DefaultPort As Integer = 2031
    Private Const ApplicationName As String = "ecopayPOS"

    Private _baseUri As Uri
    Private _log As ILog             ' Log.
    Private _disposed As Boolean ' Marca si el metodo dispose ya ha sido llamado.


    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub

    ''' <summary>
    ''' address is the POS service's "host" or "host:port" (port 2031 when none is given).
    ''' </summary>
    Public Sub New(ByVal address As String, ByVal log As ILog)
        _log = log
        Dim partes() As String = If(address, "").Split(":"c)
        Dim puerto As Integer = DefaultPort
        ' TryParse writes 0 into puerto when it fails, so the default is set again; for example,
        ' "pos:abc" ends on port 2031. Any parts after the second are ignored.
        If partes.Length > 1 AndAlso Not Integer.TryParse(partes(1), puerto) Then puerto = DefaultPort
        ' An empty host falls back to the loopback address. The path is ecopayPOS/v2/ with a
        ' trailing slash, so relative routes such as sale resolve under it.
        _baseUri = New UriBuilder(Uri.UriSchemeHttp, If(partes(0) = "", "127.0.0.1", partes(0)), puerto, String.Format("{0}/v{1}/", ApplicationName, ApiVersion)).Uri
    End Sub

    ''' <summary>
    ''' A sale of the amount (sent in cents) with the till's reference.
    ''' </summary>
    Public Function Sale(ByVal amount As Decimal, ByVal reference As String) As Newtonsoft.Json.Linq.JObject
        ' Amounts are sent as whole cents using banker's rounding: 12.345 becomes 1234 and 12.355
        ' becomes 1236.
        Return Enviar("sale", New Dictionary(Of String, Object) From {{"amount", CLng(Math.Round(amount * 100D))}, {"reference", reference}, {"token", DefaultToken}})
    End Function

    ''' <summary>
    ''' A refund of the amount of the operation the terminal numbered originalOperation.
    ''' </summary>
    Public Function Refund(ByVal amount As Decimal, ByVal originalOperation As String, ByVal reference As String) As Newtonsoft.Json.Linq.JObject
        Return Enviar("refund", New Dictionary(Of String, Object) From {{"amount", CLng(Math.Round(amount * 100D))}, {"operation", originalOperation}, {"reference", reference}, {"token", DefaultToken}})
    End Function

    ''' <summary>
    ''' True when the terminal's service answers.
    ''' </summary>
    Public Function IsAvailable() As Boolean
        Try
            Using cliente As New Net.Http.HttpClient With {.BaseAddress = _baseUri, .Timeout = TimeSpan.FromSeconds(10)}
                ' Running the call through Task.Run and then blocking on it keeps the async work
                ' off the caller's synchronization context, so a UI thread does not deadlock while
                ' it waits.
                Using respuesta As Net.Http.HttpResponseMessage = Task.Run(Function() cliente.GetAsync("status")).GetAwaiter().GetResult()
                    Return respuesta.IsSuccessStatusCode
                End Using
            End Using
        Catch ex As Exception
            _log?.AnyadirMensaje(String.Format("ECOPAY POS {0}: {1}", _baseUri, ex.Message))
            Return False
        End Try
    End Function

    Private Function Enviar(ruta As String, cuerpo As Object) As Newtonsoft.Json.Linq.JObject
        ' Three minutes leaves time for the cardholder at the terminal, while the status probe
        ' waits only ten seconds.
        Using cliente As New Net.Http.HttpClient With {.BaseAddress = _baseUri, .Timeout = TimeSpan.FromMinutes(3)}
            Dim contenido As New Net.Http.StringContent(Newtonsoft.Json.JsonConvert.SerializeObject(cuerpo), Text.Encoding.UTF8, JsonContentType)
            Using respuesta As Net.Http.HttpResponseMessage = Task.Run(Function() cliente.PostAsync(ruta, contenido)).GetAwaiter().GetResult()
                Dim texto As String = Task.Run(Function() respuesta.Content.ReadAsStringAsync()).GetAwaiter().GetResult()
                ' The answer is logged before its status is checked, so failed calls also leave
                ' their body in the log.
                _log?.AnyadirMensaje(String.Format("ECOPAY POS {0} {1}: {2}", ruta, CInt(respuesta.StatusCode), texto))
                If Not respuesta.IsSuccessStatusCode Then Throw New Net.Http.HttpRequestException(String.Format("{0} {1}", CInt(respuesta.StatusCode), respuesta.ReasonPhrase))
                Return Newtonsoft.Json.Linq.JObject.Parse(texto)
            End Using
        End Using
    End Function
End Class
