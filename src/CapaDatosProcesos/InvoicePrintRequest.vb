''' <summary>
''' Invoice print request: session, price rules, article synchronizer, order mapper, a filter and a
''' table name.
''' </summary>
Public Class InvoicePrintRequest

    Private _session As SessionContext
    Private _priceRules As PriceRules
    Private _synchronizer As ArticleSynchronizer
    Private _orderMapper As ArticleOrderMapper
    Private _filter As String
    Private _tableName As String

End Class
