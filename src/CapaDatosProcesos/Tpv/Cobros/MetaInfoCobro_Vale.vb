' Terminal and number integers that Newtonsoft maps to the JSON keys terminal and numero.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Namespace Tpv.Cobros

    <Serializable>
    Public Class MetaInfoCobro_Vale

        <JsonProperty("terminal")> Public Terminal As Integer
        <JsonProperty("numero")> Public Numero As Integer

    End Class

End Namespace
