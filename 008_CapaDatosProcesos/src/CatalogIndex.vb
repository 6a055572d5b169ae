Public Class CatalogIndex

    ''' <summary>
    ''' Decimal keys compare by value, so trailing zeros make no difference to lookups.
    ''' </summary>
    Private _terminals As Dictionary(Of Decimal, PosTerminalConfig)
    Private _group As CatalogGroup

End Class
