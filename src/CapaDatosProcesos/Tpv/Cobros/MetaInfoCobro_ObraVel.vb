' Payment reference and order identifier that Newtonsoft maps to the JSON keys refpago and
' orderidentifier.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Tpv.Cobros
    <Serializable>
    Public Class MetaInfoCobro_ObraVel
        <JsonProperty("refpago")> Public ReferenciaPago As String
        <JsonProperty("orderidentifier")> Public OrderIdentifier As String
    End Class

End Namespace
