' ServerHost subtype whose constructor hands its secure-server settings unchanged to ServerHost.
Imports Nancy.Authentication.Stateless
Imports Nancy

Public Class SyleNexServerHost
  Inherits ServerHost
  Private _contexto As ContextHolder

  Public Sub New(ByVal configuracion As CapaUtil.IConfiguracionServidorSeguro)
    MyBase.New(configuracion)
  End Sub
End Class
