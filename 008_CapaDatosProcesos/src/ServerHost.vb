Public Class ServerHost
  Inherits Nancy.DefaultNancyBootstrapper
  Implements CapaUtil.IBdpServerBootstrapper

  Private _configuracion As CapaUtil.IConfiguracionServidorSeguro
  Private _handler As IServerHandler
  Private _contexto As ContextHolder
  Private _plugin As IServerPlugin
  ''' <summary>
  ''' The prefix includes its trailing space and comes before the token in the Authorization header.
  ''' </summary>
  Private Const BearerPrefix As String = "Bearer "

End Class
