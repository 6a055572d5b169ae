' Collects the fixed values used to talk to a local middleware service, on localhost by default.
' These are the default host and port, the relative paths of its login and command endpoints, and
' the device identifiers that pick the cash unit or the card terminal. It also holds the result
' strings the service can return and two request timeouts.
Namespace CajonAutomatico.Prosegur
Friend Class Constants
    Friend Const DefaultApiIP As String = "localhost"
    Friend Const DefaultApiPort As Integer = 15601

    ''' <summary>
    ''' Paths are relative and have no leading slash, so they need to be joined to a base address
    ''' built from the IP and port.
    ''' </summary>
    Friend Const EndpointAuth As String = "api/Authentication/login"
    Friend Const EndpointSale As String = "api/MiddlewareCommand/Sale"
    Friend Const EndpointDispense As String = "api/MiddlewareCommand/Dispense"
    Friend Const EndpointRefund As String = "api/MiddlewareCommand/CardRefund"
    Friend Const EndpointCancelSale As String = "api/MiddlewareCommand/CancelSale"
    Friend Const EndpointStatusSale As String = "api/MiddlewareCommand/StatusSale"

    ''' <summary>
    ''' These are values for the deviceId field of the request models.
    ''' </summary>
    Friend Const DeviceId_Cajon As String = "CashRecycler"
    Friend Const DeviceId_Pasarela As String = "PaymentTerminal"

    ''' <summary>
    ''' Sale uses this as its default currency.
    ''' </summary>
    Friend Const Currency_Euro As String = "EUR"
    ''' <summary>
    ''' Result codes are kept as plain strings. The last three are lowercase, unlike the others, so
    ''' matching them against a reply must keep that case.
    ''' </summary>
    Friend Const Result_OK As String = "OK"
    Friend Const Result_CLAIMED As String = "CLAIMED"
    Friend Const Result_DEVICE_NEEDED As String = "DEVICE_NEEDED"
    Friend Const Result_DEVICE_UNKNOWN As String = "DEVICE_UNKNOWN"
    Friend Const Result_BUSY As String = "BUSY"
    Friend Const Result_DEVICE_NON_INITIALIZED As String = "DEVICE_NON_INITIALIZED"
    Friend Const Result_CASH_REGISTER_OPEN_REQUIRED As String = "CASH_REGISTER_OPEN_REQUIRED"
    Friend Const Result_MISSED_PARAMETER As String = "MISSED_PARAMETER"
    Friend Const Result_INVALID_AMOUNT As String = "INVALID_AMOUNT"
    Friend Const Result_TRANSACTION_IN_PROGRESS As String = "TRANSACTION_IN_PROGRESS"
    Friend Const Result_CANCELLED As String = "CANCELLED"
    Friend Const Result_CASH_SHORTAGE As String = "CASH_SHORTAGE"
    Friend Const Result_INCOMPLETE_TRANSACTION As String = "INCOMPLETE_TRANSACTION"
    Friend Const Result_NO_TRANSACTION_IN_PROGRESS As String = "NO_TRANSACTION_IN_PROGRESS"
    Friend Const Result_NACK As String = "NACK"
    Friend Const Result_ERROR_GENERIC As String = "ERROR_GENERIC"
    Friend Const Result_TRANSACTION_ERROR As String = "TRANSACTION_ERROR"
    Friend Const Result_CASHLOGY_ERROR As String = "CASHLOGY_ERROR"
    Friend Const Result_STRIPE_card_declined As String = "card_declined"
    Friend Const Result_STRIPE_card_issue As String = "card_issue"
    Friend Const Result_STRIPE_wrong_pin As String = "wrong_pin"

    ''' <summary>
    ''' A sale gets fifteen times the default wait, 300 against 20, in whatever unit the caller
    ''' applies to both.
    ''' </summary>
    Friend Const DefaultRequestTimeout = 20
    Friend Const SaleRequestTimeout = 300

End Class

End Namespace
