''' <summary>
''' One payment instalment: a Decimal amount and its due date.
''' </summary>
Public Class DueInstallment
  Public Importe As Decimal
  Public Vencimiento As Date
End Class
