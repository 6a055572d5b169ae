''' <summary>
''' Declares a class holding one private Decimal field and no other members.
''' </summary>
Public Class LotTransferForm

    Private storedValue As Decimal

End Class
