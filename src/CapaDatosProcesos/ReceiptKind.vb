''' <summary>
''' Only nests a two-value enumeration, 1 and 2; an unset value is 0, which matches no member.
''' </summary>
Public Class ReceiptKind

    Public Enum ReceiptKindCode As Integer
        ReceiptKindCodeOne = 1
        ReceiptKindCodeTwo = 2
    End Enum

End Class
