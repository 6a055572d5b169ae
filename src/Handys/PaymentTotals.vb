''' <summary>
''' Holds a quantity and an Importe_PVP amount, both as Decimal values.
''' </summary>
Public Class PaymentTotals
#Region "MIEMBROS Y PROPIEDADES"
  Private Cantidad As Decimal
  Private Importe_PVP As Decimal

#End Region

End Class
