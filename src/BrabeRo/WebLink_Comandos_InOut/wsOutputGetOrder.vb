' Get-order response with the order, a numeric status and an error.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class wsOutputGetOrder
    Public Order As BrabeRo.WebLink_Comandos_InOut.Order
    Public Status As Integer
    Public ErrorMessage As String
End Class
End Namespace
