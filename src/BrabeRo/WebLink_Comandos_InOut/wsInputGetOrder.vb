' Request that identifies a single order by its numeric id.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class wsInputGetOrder
    Public OrderId As Integer
End Class
End Namespace
