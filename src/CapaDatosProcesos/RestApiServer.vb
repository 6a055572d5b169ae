' ServerHost subtype whose constructor only forwards the secure-server settings to ServerHost.
Imports Nancy.Security
Imports Nancy

Public Class RestApiServer
  Inherits ServerHost
  Private _contexto As ContextHolder

  Public Sub New(ByVal configuracion As CapaUtil.IConfiguracionServidorSeguro)
    MyBase.New(configuracion)
  End Sub
End Class
