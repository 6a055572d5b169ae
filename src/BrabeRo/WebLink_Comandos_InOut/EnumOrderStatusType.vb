' Confirmation state of an order; an unset value reads as 0, PendingToConfirm.
Namespace WebLink_Comandos_InOut
Public Enum EnumOrderStatusType

  PendingToConfirm = 0
  Confirmed = 1

End Enum
End Namespace
