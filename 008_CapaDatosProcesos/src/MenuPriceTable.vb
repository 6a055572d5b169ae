Partial Public Class MenuPriceTable
    Implements IResultSet(Of MenuPriceTable.MenuPriceTableKind, Dictionary(Of Decimal, Dictionary(Of Integer, String)))

    Private ReadOnly _kind As MenuPriceTableKind
    ''' <summary>
    ''' Indexing a missing outer or inner key throws KeyNotFoundException. Use TryGetValue to avoid
    ''' that.
    ''' </summary>
    Private ReadOnly _prices As Dictionary(Of Decimal, Dictionary(Of Integer, String))

    Public Enum MenuPriceTableKind As Integer
        MenuPriceTableKindNegativeOne = -1
        MenuPriceTableKindZero = 0
        MenuPriceTableKindOne = 1
    End Enum
End Class
