' A serializable Single price paired with its Tax_Specification.
Namespace ObraVel.Models
<Serializable>
Public Class Unit_Price
    Public Property price As Single
    Public Property tax_specification As Tax_Specification
End Class
End Namespace
