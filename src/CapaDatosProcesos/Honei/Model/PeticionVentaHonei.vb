' Sale request body, serialized with the JSON keys amount and currency.
Imports Newtonsoft.Json

Namespace Honei.Model
<Serializable()>
Public Class PeticionVentaHonei
    <JsonProperty("amount")>
    Public Property Amount As Decimal

    <JsonProperty("currency")>
    Public Property Currency As String
End Class
End Namespace
