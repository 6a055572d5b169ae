''' <summary>
''' Serializable request data made of auto-implemented properties: a distributor code, shipping
''' contact fields, contract and product identifiers, a serial number and MotivoRMA. Each property
''' keeps its type default until set.
''' </summary>
<Serializable()>
Public Class CarritoWebRMA

  Property CodigoDistribuidor As Integer
  Property PersonaContactoEnvio As String
  Property DireccionEnvio As String
  Property CodigoPostalEnvio As String
  Property PoblacionEnvio As String
  Property ProvinciaEnvio As String
  Property TelefonoEnvio As String
  Property MailEnvio As String
  Property NumeroContrato As Long
  Property IdProducto As Long
  Property DescripcionProducto As String
  Property NumeroSerieProducto As String
  Property MotivoRMA As String

  Public Sub New()
  End Sub

End Class
