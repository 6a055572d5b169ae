' Brings together a session, order mapper, synchronizer, article, print-request, order-line and
' invoice-command services, with a log.
Imports CapaUtil

Public Class ReceiptComposer

    Private _session As SessionContext
    Private _orderMapper As ArticleOrderMapper
    Private _synchronizer As ArticleSynchronizer

    Private _articleService As ProfileArticleService
    Private _printRequest As InvoicePrintRequest
    Private _lineService As OrderLineService
    Private _commandService As InvoiceCommandService

    Private _log As ILog
End Class
