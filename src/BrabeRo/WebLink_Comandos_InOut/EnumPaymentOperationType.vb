Namespace WebLink_Comandos_InOut
Public Enum EnumPaymentOperationType

  ''' <summary>
  ''' Sale is 0, so an unset operation type is a sale.
  ''' </summary>
  Sale = 0
  Auth = 1
  ' Operation kinds that DominioCustomerAndFood and its callers name.
  OrderPayment = 2
  Refund = 3

End Enum
End Namespace
