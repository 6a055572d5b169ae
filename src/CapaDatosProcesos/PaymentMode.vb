''' <summary>
''' Only nests a three-value enumeration, 0 to 2.
''' </summary>
Public Class PaymentMode

    Public Enum PaymentModeKind As Integer
        PaymentModeKindZero = 0
        PaymentModeKindOne = 1
        PaymentModeKindTwo = 2
    End Enum

End Class
