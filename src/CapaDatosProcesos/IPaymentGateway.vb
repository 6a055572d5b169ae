' A contract for charges and refunds shown over a parent window; both calls return a Boolean and
' write their result into the ByRef payment data. A charge adds tip, cashback, a retry flag and
' previous data; a refund names the original by reference, date, authorization and amount.
Imports System.Windows.Forms

Public Interface IPaymentGateway
    WriteOnly Property ParentWindow As IWin32Window
    Function TryProcessPayment(ByVal amount As Decimal, ByVal tipAmount As Decimal, ByVal operationDate As DateTime, ByVal cashbackAmount As Decimal, ByVal reference As String, ByRef paymentData As PaymentGatewayManager.PaymentData, ByVal isRetry As Boolean, ByRef previousData As PaymentGatewayManager.PaymentData) As Boolean
    Function TryRefundPayment(ByVal reference As String, ByVal originalDate As DateTime, ByVal authorization As String, ByVal originalAmount As Decimal, ByVal refundDate As DateTime, ByVal refundAmount As Decimal, ByVal tipAmount As Decimal, ByRef paymentData As PaymentGatewayManager.PaymentData) As Boolean
End Interface
