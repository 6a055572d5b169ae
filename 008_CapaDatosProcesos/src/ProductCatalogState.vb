Public Class ProductCatalogState

    ''' <summary>
    ''' Holds an index and a store registry, each Nothing until assigned.
    ''' </summary>
    Private _index As CatalogIndex
    Private _stores As StoreRegistry

End Class
