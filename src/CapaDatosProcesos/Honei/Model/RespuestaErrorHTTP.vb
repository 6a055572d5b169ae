' HTTP error body, read from the JSON keys status and message.
Imports Newtonsoft.Json

Namespace Honei.Model
<Serializable()>
Public Class RespuestaErrorHTTP
    <JsonProperty("status")>
    Public Property Status As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class
End Namespace
