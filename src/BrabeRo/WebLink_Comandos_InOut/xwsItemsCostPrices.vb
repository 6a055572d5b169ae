' Cost price lookups for one article or for a list of articles. The batch reply maps each Long
' article number to a single-article reply holding PMC, UPC and error text.
Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class wsInputGetItemCostPrices
        Public Property Article As Long
    End Class

    <Serializable>
    Public Class wsOutputGetItemCostPrices
        Public Property PMC As Decimal
        Public Property UPC As Decimal
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputGetItemsCostPrices
        Public Property Articles As List(Of Long) = New List(Of Long)
    End Class

    <Serializable>
    Public Class wsOutputGetItemsCostPrices
        ''' <summary>
        ''' Not initialised, so Results is Nothing until it is assigned, unlike the Articles list in
        ''' the request.
        ''' </summary>
        Public Property Results As Dictionary(Of Long, wsOutputGetItemCostPrices)
        Public Property ErrorMessage As String
    End Class

End Namespace
