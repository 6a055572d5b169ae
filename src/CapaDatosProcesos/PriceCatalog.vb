Public Class PriceCatalog

    ''' <summary>
    ''' Decimal keys compare by value, so 2 and 2.00 find the same lines.
    ''' </summary>
    Private _lines As Dictionary(Of Decimal, ComandaLines)
    Private _index As CatalogIndex

    ''' <summary>
    ''' Closes the till's order once it is invoiced: the stored order is deleted and its lock ends.
    ''' </summary>
    Public Sub CloseOrder(ByVal order As Order2, ByVal terminal As Decimal)
        order.BorrarComandaGuardada()
    End Sub
End Class
