Namespace WebLink_Comandos_InOut
<Serializable()>
Public Enum EnumPaymentGatewayType

  ''' <summary>
  ''' Paytef is 0, so an unset gateway is Paytef.
  ''' </summary>
  Paytef = 0
  RedSys = 1
  Ecopaynet = 2
  MultiSafePay = 3
  ' The gateway that DominioCustomerAndFoodTPV's test settings name.
  PayPal = 4

End Enum
End Namespace
