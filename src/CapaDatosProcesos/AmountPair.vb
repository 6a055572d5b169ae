''' <summary>
''' Two public Decimal amounts with no logic; any code can set or read them.
''' </summary>
Public Class AmountPair
    Public _firstAmount As Decimal
    Public _secondAmount As Decimal
End Class
