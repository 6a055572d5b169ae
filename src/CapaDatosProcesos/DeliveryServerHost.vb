' ServerHost subtype holding a context and ConfigSettings. Its constructor forwards the settings
' to ServerHost, which sets up bearer-token login.
Imports Nancy.Authentication.Stateless
Imports Nancy


Public Class DeliveryServerHost
  Inherits ServerHost
  Private _contexto As ContextHolder
  Private _configuracion As ConfigSettings

  Public Sub New(ByVal configuracion As CapaUtil.IConfiguracionServidorSeguro)
    MyBase.New(configuracion)
  End Sub
End Class
