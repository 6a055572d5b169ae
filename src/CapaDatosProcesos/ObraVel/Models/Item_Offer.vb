' A serializable offered item with an external id, a department and a Unit_Price.
Namespace ObraVel.Models
<Serializable>
Public Class Item_Offer
    Public Property external_id As String
    Public Property department As String
    Public Property price_specification As Unit_Price
End Class
End Namespace
