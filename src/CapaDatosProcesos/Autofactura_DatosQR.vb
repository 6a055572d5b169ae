' Maps a compact JSON document with single-letter keys onto invoice data: point of sale,
' establishment, series and number, currency, date, a VAT breakdown and totals. Newtonsoft.Json
' matches each property by its JsonProperty letter, so the payload must use those keys.
Imports Newtonsoft.Json

<Serializable>
Friend Class Autofactura_DatosQR

    <JsonProperty("p")>
    Public Property PosCode As Integer

    <JsonProperty("e")>
    Public Property EstablishmentCode As String

    <JsonProperty("s")>
    Public Property InvoiceSerie As String

    <JsonProperty("n")>
    Public Property InvoiceNumber As String

    <JsonProperty("c")>
    Public Property Currency As String

    <JsonProperty("d")>
    Public Property InvoiceDate As Date

    <JsonProperty("v")>
    Public Property VatBreakdown As IEnumerable(Of Autofactura_DatosQR_DesgloseIva)

    <JsonProperty("t")>
    Public Property Totals As Autofactura_DatosQR_Totales

End Class

''' <summary>
''' The letters b and i recur in the totals class below; each class is read on its own, so the keys
''' do not collide.
''' </summary>
<Serializable>
Friend Class Autofactura_DatosQR_DesgloseIva

    'ejemplo "{"v":[{"b":5,"i": 1.4}],"t":{"b":5,"i":1.4,"t":6.4}}"

    <JsonProperty("b")>
    Public Property Base As Decimal

    <JsonProperty("i")>
    Public Property Iva As Decimal

End Class
<Serializable>
Friend Class Autofactura_DatosQR_Totales

    <JsonProperty("b")>
    Public Property TotalBases As Decimal

    <JsonProperty("i")>
    Public Property TotalIva As Decimal

    ''' <summary>
    ''' In the sample payload the total equals bases plus VAT, 5 + 1.4 = 6.4.
    ''' </summary>
    <JsonProperty("t")>
    Public Property TotalInvoice As Decimal


End Class
