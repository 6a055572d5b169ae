''' <summary>
''' Serializable result holding only NumeroRMAGenerado, which reads 0 until it is set.
''' </summary>
<Serializable()>
Public Class CarritoWebRespuestaProcesoRMA


  Property NumeroRMAGenerado As Long

  Public Sub New()
  End Sub

End Class
