' Common contract of the payment gateways that GatewayManager keeps by kind. Each one reports its
' kind and its last result, takes a display as Printer, and runs payments and refunds that return
' True when accepted. It also reports status and connection and can switch its card reader.
' Dispose here only flags the object as released.
Partial Public MustInherit Class GatewayBase
	Implements IDisposable

	Protected _receiptFormat As RecurrenceKind

	Protected _statusReader As ToggleState2

	Private _disposedValue As Boolean = False

	Public MustOverride ReadOnly Property GatewayType() As PaymentGatewayManager.TipoPasarela

	Public MustOverride WriteOnly Property Printer() As IDevicePrinter

	Public MustOverride ReadOnly Property CurrentResult() As PaymentGatewayManager.PaymentData
	Public MustOverride Function ProcessPayment(amount As Decimal, reference As String) As Boolean
	Public MustOverride Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
	Public MustOverride Function GetStatusMessage() As String
	Public MustOverride Function IsConnected() As Boolean
	Protected MustOverride Sub SetCardReaderEnabled(enabled As Boolean)


	Public Overridable Sub Dispose() Implements IDisposable.Dispose
		_disposedValue = True
	End Sub

End Class
