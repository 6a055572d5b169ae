' Payment reference and operation id that Newtonsoft maps to the JSON keys refpago and idoper.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Tpv.Cobros
    <Serializable>
    Public Class MetaInfoCobro_Pasarela
        <JsonProperty("refpago")> Public ReferenciaPago As String
        <JsonProperty("idoper")> Public IdOperacion As String
    End Class

End Namespace
