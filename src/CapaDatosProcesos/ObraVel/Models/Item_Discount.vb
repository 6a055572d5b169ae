' A serializable structure with a type plus an optional amount and percentage.
Namespace ObraVel.Models
<Serializable>
Public Structure Item_Discount
    Public Property type As String
    Public Property amount As Single?
    Public Property percentage As Single?
End Structure
End Namespace
