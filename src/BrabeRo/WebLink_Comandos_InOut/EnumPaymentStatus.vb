' Values 0 to 7 name stages of a transaction in progress, and 8 to 13 name results of applying it;
' Finished is 0, so an unset value reads as finished.
Namespace WebLink_Comandos_InOut
Public Enum EnumPaymentStatus

  Finished = 0
  Pending = 1
  WaitingForUser = 2
  ThreeDsMethod = 3
  ThreeDsChallenge = 4
  Authorizing = 5
  Executing = 6
  ChoosingDCC = 7
  ' Results of applying a payment, as DominioCustomerAndFood reads them.
  ApplyOk = 8
  ApplyKoTimeout_UserNotEdit = 9
  ApplyKoTimeout_SignatureNotEdit = 10
  ApplyKoUserCancelled_SignatureCancelled = 11
  ApplyKoChargebackByUser = 12
  ApplyKoTimeoutUserReferenceNotFinished = 13

End Enum
End Namespace
