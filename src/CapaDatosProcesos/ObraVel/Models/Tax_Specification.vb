' A serializable tax entry with a type string and a Single price.
Namespace ObraVel.Models
<Serializable>
Public Class Tax_Specification
    Public Property type As String
    Public Property price As Single
End Class
End Namespace
