' Two integers, numero and linea, that Newtonsoft maps to JSON under those same key names.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Tpv.Cobros
    <Serializable>
    Public Class MetaInfoCobro_Prepago
        <JsonProperty("numero")> Public Numero As Integer
        <JsonProperty("linea")> Public Linea As Integer
    End Class

End Namespace
