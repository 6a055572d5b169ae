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

  Public Sub New(ByVal configuracion As CapaUtil.IConfiguracionServidorSeguro)
    _configuracion = configuracion
  End Sub

  ''' <summary>
  ''' The secure server settings the host was made with; ExternalServiceHost reads its port and SSL
  ''' flag from here.
  ''' </summary>
  Public ReadOnly Property ConfigServer As CapaUtil.IConfiguracionServidorSeguro Implements CapaUtil.IBdpServerBootstrapper.ConfigServer
    Get
      Return _configuracion
    End Get
  End Property

  ''' <summary>
  ''' Checks the logins of the host's clients (ServiceStarter sets it for the API and CAF hosts).
  ''' </summary>
  Public Property Handler As IServerHandler
    Get
      Return _handler
    End Get
    Set(value As IServerHandler)
      _handler = value
    End Set
  End Property

  ''' <summary>
  ''' The token check of a host whose clients carry a JWT (EstadoEntrega).
  ''' </summary>
  Public Sub AddPlugin(ByVal plugin As IServerPlugin)
    _plugin = plugin
  End Sub

End Class
