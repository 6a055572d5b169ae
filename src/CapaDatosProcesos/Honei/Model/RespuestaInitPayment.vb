' Result of starting a payment: its id plus the URLs for polling its status and for aborting it.
Imports Newtonsoft.Json

Namespace Honei.Model
<Serializable()>
Public Class RespuestaInitPayment
    <JsonProperty("paymentId")>
    Public Property PaymentId As String

    <JsonProperty("paymentStatusUrl")>
    Public Property PaymentStatusUrl As String

    <JsonProperty("paymentAbortUrl")>
    Public Property PaymentAbortUrl As String
End Class
End Namespace
