''' <summary>
''' Serializable result of processing a cart, carrying totals, ID_CobroTarjeta, InfoVenta, a busy
''' notice, and the generated contract number, PDF and hash.
''' </summary>
<Serializable()>
Public Class CarritoWebRespuestaProceso
  Property CarritoTotal As Decimal
  Property CarritoBase As Decimal
  Property CarritoIVA As Decimal
  Property ID_CobroTarjeta As String
  Property InfoVenta As DistribuidorInfoVenta
  Property AvisoServidorOcupado As String
  Property NumeroContratoGenerado As Long
  Property ContratoGeneradoPDF As String
  Property HashGenerado As String

  ''' <summary>
  ''' Leaves the two strings empty and InfoVenta as a new instance, so they are not Nothing on a
  ''' fresh object.
  ''' </summary>
  Public Sub New()
    ID_CobroTarjeta = ""
    InfoVenta = New DistribuidorInfoVenta
    AvisoServidorOcupado = ""
    ID_CobroTarjeta = ""
    InfoVenta = New DistribuidorInfoVenta
  End Sub

End Class
