' A serializable quantity: a Single value paired with its unit as text.
Namespace ObraVel.Models
<Serializable>
Public Class Quantity_Value
    Public Property value As Single
    Public Property unit_text As String
End Class
End Namespace
