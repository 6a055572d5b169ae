' Request naming the point of sale and the order to cancel.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class wsInputCancelOrder
    Public PosId As Integer
    Public OrderId As Integer
End Class
End Namespace
