''' <summary>
''' Holds a base amount and whether the entry has expired.
''' </summary>
Public Class AmountEntry

    Private _baseAmount As Decimal
    Private _expired As Boolean

End Class
