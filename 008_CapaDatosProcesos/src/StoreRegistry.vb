Public Class StoreRegistry

    ''' <summary>
    ''' Decimal keys compare by value, so 1 and 1.0 are the same key.
    ''' </summary>
    Private _catalogs As Dictionary(Of Decimal, TerminalSeriesCatalog)
    Private _index As CatalogIndex
End Class
