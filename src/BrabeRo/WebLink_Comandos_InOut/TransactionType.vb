' Whether a transaction runs directly or by redirect; implicit numbering makes Direct 0 and
' Redirect 1.
Namespace WebLink_Comandos_InOut
Public Enum TransactionType

  Direct
  Redirect

End Enum
End Namespace
