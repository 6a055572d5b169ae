''' <summary>
''' Label data built from a session, price rules, sort and order mapping; labels are keyed by a
''' decimal and then by an integer.
''' </summary>
Public Class LabelBuilder

    Private _session As SessionContext
    Private _priceRules As PriceRules
    Private _sortBuilder As SortClauseBuilder
    Private _orderMapper As ArticleOrderMapper
    Private _filter As String
    Private _tableName As String
    Private _labels As Dictionary(Of Decimal, Dictionary(Of Int32, String))

End Class
