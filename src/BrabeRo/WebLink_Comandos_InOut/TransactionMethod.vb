' Transport for a transaction: Get, Post or IFrame; Get is bracketed because it is a keyword.
Namespace WebLink_Comandos_InOut
Public Enum TransactionMethod

  [Get]
  Post
  IFrame

End Enum
End Namespace
