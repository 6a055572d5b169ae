Public Class ReceiptBuilder

    ''' <summary>
    ''' Same four collaborators as TicketPrintRequest, without its filter and sort strings.
    ''' </summary>
    Private _session As SessionContext
    Private _priceRules As PriceRules
    Private _orderMapper As ArticleOrderMapper
End Class
