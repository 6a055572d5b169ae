' Refund request body carrying only the amount, under the JSON key amount.
Imports Newtonsoft.Json

Namespace Honei.Model
<Serializable()>
Public Class PeticionDevolucionHonei
    <JsonProperty("amount")>
    Public Property Amount As Decimal
End Class
End Namespace
