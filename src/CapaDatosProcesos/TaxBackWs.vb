' Defines the sales client's data shapes: the sale header, payment, tax and discount lines,
' totals, product and receipt lines. SaleRecord and SaleRequest gather those parts into one object
' each. SalesClient reports results, errors and printer lists through its four events, whose
' delegates use ByRef parameters. It holds a PrinterTransport WithEvents, which raises an event
' when a request starts and when it finishes, tagged with the stage.
Imports CapaUtil.ExceptionsHelper
Imports PasarelasModel.TaxBack

Public Class SalesClient

    Public Const AppKeyHeader As String = "X-App-Key"
    Public Const AgentHeader As String = "X-renverelSoftware-Agent"
    Public Const AppKey As String = "YOUR_APP_KEY"
    Public Const DefaultPort As Integer = 443

    Private _indexByKey As Dictionary(Of String, Integer)
    ''' <summary>
    ''' WithEvents lets SalesClient methods subscribe to RequestStarted and RequestFinished with
    ''' Handles clauses, and swapping the Transport instance moves those handlers to the new object.
    ''' </summary>
    Private WithEvents Transport As PrinterTransport
    Private _isProcessing As Boolean
    Private _retryCount As Integer
    Private _terminalConfig As PosTerminalConfig
    Private _pendingAmount As Decimal
    Private _isConnected As Boolean
    Private _isInitialized As Boolean

    Public Class SaleHeader
        Private _code As String
        Private _name As String
        Private _address As String
        Private _phone As String
        Private _email As String
    End Class

    Public Class PaymentInfo
        Private _code As String
        Private _name As String
        Private _reference As String
        Private _card As String
        Private _issuer As String
        Private _status As String
    End Class

    Public Class TaxLine
        Private _amount As Decimal
        Private _description As String
        Private _rate As Decimal
        Private _base As Decimal
    End Class

    Public Class DiscountLine
        Private _description As String
        Private _rate As Decimal
        Private _base As Decimal
        Private _amount As Decimal
        Private _total As Decimal
    End Class

    Public Class TotalsSummary
        Private _subtotal As Decimal
        Private _taxTotal As Decimal
        Private _discountTotal As Decimal
        Private _rounding As Decimal
        Private _grandTotal As Decimal
    End Class

    Public Class ProductDetails
        Private _code As String
        Private _name As String
        Private _unit As String
        Private _category As String
        Private _barcode As String
        Private _note As String
    End Class

    ''' <summary>
    ''' SaleRecord keeps its header, tax, discount, totals and product parts private; only the sale
    ''' code and amount are public fields that other code can set or read directly.
    ''' </summary>
    Public Class SaleRecord
        Private _header As SalesClient.SaleHeader
        Private _taxes As List(Of SalesClient.TaxLine)
        Private _discounts As List(Of SalesClient.DiscountLine)
        Private _totals As SalesClient.TotalsSummary
        Private _product As SalesClient.ProductEntry
        Public _saleCode As String
        Public _saleAmount As Decimal
    End Class

    ''' <summary>
    ''' SaleRequest has the same tax, discount, totals and product parts as SaleRecord, but carries
    ''' the payment instead of the header, plus the list of receipt codes and a request id.
    ''' </summary>
    Public Class SaleRequest
        Private _payment As SalesClient.PaymentInfo
        Private _taxes As List(Of SalesClient.TaxLine)
        Private _discounts As List(Of SalesClient.DiscountLine)
        Private _totals As SalesClient.TotalsSummary
        Private _product As SalesClient.ProductEntry
        Public _receiptCodes As List(Of String)
        Public _requestId As String
    End Class

    Public Class ReceiptLines
        Public Lines As List(Of String)
    End Class

    Public Class ProductEntry
        Private _code As String
        Private _details As SalesClient.ProductDetails
    End Class

    ''' <summary>
    ''' Because record, status code and message are ByRef, a handler can replace them, and the code
    ''' that raises the event sees the new values once RaiseEvent returns.
    ''' </summary>
    Public Delegate Sub ResponseCallback(ByRef record As SalesClient.SaleRecord, ByRef statusCode As Net.HttpStatusCode, ByRef message As String, attempt As Integer)

    ''' <summary>
    ''' Like ResponseCallback, status code and message are ByRef and can be changed by the handler,
    ''' while attempt, amount and detail arrive by value.
    ''' </summary>
    Public Delegate Sub ErrorCallback(ByRef statusCode As Net.HttpStatusCode, ByRef message As String, attempt As Integer, amount As Decimal, detail As String)

    Public Delegate Sub PrinterListCallback(printers As String())

    Public Event ResponseReceived As ResponseCallback
    Public Event ErrorRaised As ErrorCallback
    Public Event PrintersListed As PrinterListCallback
    ''' <summary>
    ''' The event can use PrinterUpdateCallback even though that delegate is declared below it,
    ''' because declaration order inside a class does not matter.
    ''' </summary>
    Public Event PrintersUpdated As PrinterUpdateCallback

    Public Delegate Sub PrinterUpdateCallback(printers As String())

End Class

Public Class PrinterTransport

    Private _stageNames As Dictionary(Of PrinterTransport.RequestStage, String)
    Private _baseUri As Uri
    Private _log As CapaUtil.ILog

    Public Class RequestExchange
        Private _request As Net.HttpWebRequest
        Private _stage As PrinterTransport.RequestStage
        Public Response As Net.HttpWebResponse

    End Class

    ''' <summary>
    ''' The values start at 1, so a RequestStage field left at its default of 0 matches neither
    ''' stage.
    ''' </summary>
    Public Enum RequestStage
        Request = 1
        Response = 2
    End Enum

    Public Event RequestStarted As RequestStageHandler
    Public Event RequestFinished As RequestStageHandler

    ''' <summary>
    ''' The handler gets both the request and the response, and the stage tells whether the request
    ''' is starting or has finished.
    ''' </summary>
    Public Delegate Sub RequestStageHandler(sender As Object, request As Net.HttpWebRequest, response As Net.HttpWebResponse, stage As PrinterTransport.RequestStage, message As String)

End Class
