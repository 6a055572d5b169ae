Public Class CatalogIndex

    ''' <summary>
    ''' Decimal keys compare by value, so trailing zeros make no difference to lookups.
    ''' </summary>
    Private _terminals As Dictionary(Of Decimal, PosTerminalConfig)
    Private _group As CatalogGroup

    ''' <summary>
    ''' Forgets the kept terminal configurations, so the next use of each terminal reads its
    ''' articles, profiles and prices again (SyleNexPublisher does it before publishing a card).
    ''' </summary>
    Public Sub Limpiar()
        If _terminals IsNot Nothing Then _terminals.Clear()
    End Sub

End Class
