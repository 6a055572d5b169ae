' Where an order is served: bar, table or delivery, numbered 0 to 2.
Namespace WebLink_Comandos_InOut
Public Enum EnumOrderType

  Bar = 0
  Table = 1
  Delivery = 2

End Enum
End Namespace
