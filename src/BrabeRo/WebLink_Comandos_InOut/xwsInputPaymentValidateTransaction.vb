' Request to validate a payment by requestID; the gateway is Paytef unless it is set to another
' one.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsInputPaymentValidateTransaction

  Public Property requestID As String
  Public Property PaymentGateway As EnumPaymentGatewayType = EnumPaymentGatewayType.Paytef

End Class
End Namespace
