' Payment method; Undefined is -1, so an unset value reads as Card (0).
Namespace WebLink_Comandos_InOut
Public Enum EnumPaymentMethod

    Undefined = -1
    Card = 0

End Enum
End Namespace
