' Result of starting a refund: its id plus the URLs for checking its status and for aborting it.
Imports Newtonsoft.Json

Namespace Honei.Model
<Serializable()>
Public Class RespuestaInitRefund
    <JsonProperty("refundId")>
    Public Property RefundId As String

    <JsonProperty("refundStatusUrl")>
    Public Property RefundStatusUrl As String

    <JsonProperty("refundAbortUrl")>
    Public Property RefundAbortUrl As String
End Class
End Namespace
