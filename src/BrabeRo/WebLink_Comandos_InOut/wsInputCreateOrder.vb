' Create-order request: employee, item profile, end type and the order itself.
Namespace WebLink_Comandos_InOut
<Serializable>
Public Class wsInputCreateOrder
    Public EmployeeId As Integer
    Public ItemsProfileId As Integer
    Public OrderEndType As Integer
    Public Order As BrabeRo.WebLink_Comandos_InOut.Order
End Class
End Namespace
