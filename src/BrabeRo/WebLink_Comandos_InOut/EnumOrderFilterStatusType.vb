' Filters orders by line confirmation status; -1 turns the filter off and 2 accepts every line.
Namespace WebLink_Comandos_InOut
Public Enum EnumOrderFilterStatusType

  NotUseFilter = -1
  PendingToConfirmLines = 0
  ConfirmedLines = 1
  AllTypesOfLines = 2

End Enum
End Namespace
