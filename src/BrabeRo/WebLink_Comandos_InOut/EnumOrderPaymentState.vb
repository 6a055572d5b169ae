' Payment state of an order; an unset value reads as 0, Valid, not Unknoun (-1).
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Enum EnumOrderPaymentState

    Unknoun = -1
    Valid = 0
    ValidationPending = 1
    Denied = 2
    Refunded = 3

End Enum
End Namespace
