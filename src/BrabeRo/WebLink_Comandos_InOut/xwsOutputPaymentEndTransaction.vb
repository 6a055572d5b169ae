' Reply to ending a payment, carrying only an error message.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsOutputPaymentEndTransaction

  Public Property ErrorMessage As String

End Class
End Namespace
