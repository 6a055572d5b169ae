' Holds the state of a card-payment form: the gateway type, current and original operations,
' amounts and payment data, receipt and error text, progress, cancel, retry and closing flags,
' display colours, a logger and an owner window.
Partial Public Class CardPaymentForm

    Private gatewayType As PaymentGatewayManager.TipoPasarela
    Dim currentOperation, originalOperation As PaymentGatewayManager.Operacion
    Dim amount, originalAmount, pendingAmount As Decimal
    Dim operationDate As Date
    Dim paylinkConfig As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow
    Dim printerRow As CapaDatos.DsImpresoras.ImpresorasRow

    Dim operationInProgress As Boolean
    Dim currentPaymentData, originalPaymentData As PaymentGatewayManager.PaymentData
    Dim receiptText, errorText As String


    Dim cancelRequested As Boolean
    Dim retryRequested As Boolean

    ''' <summary>
    ''' WithEvents lets this class handle pinpad and printer events through Handles clauses, and
    ''' assigning a new instance moves those handlers to it.
    ''' </summary>
    Private WithEvents pinpad As PinpadClient
    Private WithEvents ticketPrinter As PaymentTicketPrinter

    Private statusBackColor As Color
    Private statusForeColor As Color

    Private isClosing As Boolean

    ' gestión log 
    Dim logger As CapaUtil.ILog

    Dim ownerWindow As System.Windows.Forms.IWin32Window
End Class
