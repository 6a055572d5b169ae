' Holds a room, agency flag and booking-room id that Newtonsoft maps to JSON under the
' JsonProperty keys.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Tpv.Cobros
    <Serializable>
    Public Class MetaInfoCobro_Hotel
        <JsonProperty("habitacion")> Public Habitacion As String
        <JsonProperty("cargaragencia")> Public CargarEnAgencia As Boolean
        <JsonProperty("idbookingroom")> Public IdBookingRoom As String
    End Class
End Namespace
