' A serializable order line: identifiers, description, quantity, price specification, the offered
' item and an optional discount.
Namespace ObraVel.Models
<Serializable>
Public Class Ordered_Items
    Public Property identifier As String
    Public Property description As String
    Public Property order_item_number As String
    Public Property order_quantity As Quantity_Value
    Public Property price_specification As Price_Specification
    Public Property ordered_item As Item_Offer
    ''' <summary>
    ''' Item_Discount is a structure, so the ? lets the discount be Nothing.
    ''' </summary>
    Public Property discount As Item_Discount?
End Class
End Namespace
