' Card id and points used, as JSON fields; CardId is nullable, so it can be Nothing instead of
' zero.
Imports Newtonsoft.Json
Namespace Tpv.Cobros
    <Serializable>
    Public Class MetaInfoCobro_Puntos

        <JsonProperty("cardid")> Public CardId? As Integer
        <JsonProperty("ptsusados")> Public PtsUsados As Decimal

    End Class


End Namespace
