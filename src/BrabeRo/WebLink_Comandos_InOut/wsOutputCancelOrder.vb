' Cancel-order response carrying only an error message text.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class wsOutputCancelOrder
    Public ErrorMessage As String
End Class
End Namespace
