''' <summary>
''' A contract to print an operation with an amount (optionally as a copy) or a message, report a
''' status, and expose readiness and a write-only open flag.
''' </summary>
Public Interface IDevicePrinter
    Sub PrintOperation(ByVal operation As PaymentGatewayManager.Operacion, ByVal amount As Decimal, Optional ByVal isCopy As Boolean = False)
    Sub PrintMessage(ByVal message As String)
    Sub ReportStatus(ByVal success As Boolean, ByVal message As String)
    ReadOnly Property IsReady As Boolean
    WriteOnly Property IsOpen As Boolean
End Interface
