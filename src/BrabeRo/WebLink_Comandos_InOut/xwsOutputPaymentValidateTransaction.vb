' Validation reply made of public fields; State is Valid (0) unless it is assigned.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsOutputPaymentValidateTransaction

  Public ErrorMessage As String
  Public State As EnumOrderPaymentState

End Class
End Namespace
