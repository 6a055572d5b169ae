Namespace WebLink_Comandos_InOut
Public Enum EnumPaymentStatus

  ''' <summary>
  ''' Finished is 0, so an unset status reads as finished, not pending.
  ''' </summary>
  Finished = 0
  Pending = 1
  WaitingForUser = 2
  ThreeDsMethod = 3
  ThreeDsChallenge = 4
  Authorizing = 5
  Executing = 6
  ChoosingDCC = 7

End Enum
End Namespace
