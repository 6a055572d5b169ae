' ServerHost subtype. Its settings go to ServerHost, which sets up bearer-token login.
Imports Nancy.Authentication.Stateless
Imports Nancy

Public Class EstadoEntregaServerHost
  Inherits ServerHost
  Private ReadOnly _contexto As ContextHolder

  Public Sub New(ByVal configuracion As CapaUtil.IConfiguracionServidorSeguro)
    MyBase.New(configuracion)
  End Sub
End Class
