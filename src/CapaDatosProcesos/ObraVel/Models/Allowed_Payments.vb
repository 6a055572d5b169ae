' A serializable set of four Boolean flags, one for each payment kind its properties name.
Namespace ObraVel.Models
<Serializable>
Public Class Allowed_Payments
    Public Property is_eci_card As Boolean
    Public Property is_bank_card As Boolean
    Public Property is_financed_payments As Boolean
    Public Property is_gift_refund_card As Boolean
End Class
End Namespace
