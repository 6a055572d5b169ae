Public Class PriceCatalog

    ''' <summary>
    ''' Decimal keys compare by value, so 2 and 2.00 find the same lines.
    ''' </summary>
    Private _lines As Dictionary(Of Decimal, ComandaLines)
    Private _index As CatalogIndex
End Class
