' Create-order response returning an order id or an error message.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class wsOutputCreateOrder
    Public OrderId As Integer
    Public ErrorMessage As String
End Class
End Namespace
