' Chooses whether an order is only checked or also created; an unset value is 0, which creates the
' order.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Enum EnumOrderOperationType

  CheckAndCreateOrder = 0
  OnlyCheck = 1

End Enum
End Namespace
