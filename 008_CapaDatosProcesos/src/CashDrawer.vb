Public Class CashDrawer
  Private _visor As VisorCliente
  Private _importe As Decimal
  Private _fechaApertura As Date
  Private _aperturas As Integer

  ''' <summary>
  ''' The default value 0 is Cerrado; Abierto is 1 and Desconocido is 2.
  ''' </summary>
  Public Enum EstadoCajon
    Cerrado = 0
    Abierto
    Desconocido
  End Enum

  ''' <summary>
  ''' Records an opening of the drawer for a payment of Importe.
  ''' </summary>
  Public Sub Abrir(ByVal Importe As Decimal)
    _importe = Importe
    _fechaApertura = Date.Now
    _aperturas += 1
  End Sub

End Class
