Public Class CatalogHolder

    ''' <summary>
    ''' Wraps a single CatalogIndex reference.
    ''' </summary>
    Private _index As CatalogIndex

End Class
