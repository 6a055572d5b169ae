''' <summary>
''' Ticket print request: session, price rules, order mapper, filter, sort order and table name.
''' </summary>
Public Class TicketPrintRequest

    Private _session As SessionContext
    Private _priceRules As PriceRules
    Private _orderMapper As ArticleOrderMapper
    Private _filter As String
    Private _sortOrder As String
    Private _tableName As String

End Class
