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

  ''' <summary>
  ''' The host's pipeline: each request's user is what the plugin's token check gives for the token after
  ''' BearerPrefix in its Authorization header (no user without a plugin); a host that forces the login
  ''' answers 401 to a request without one.
  ''' </summary>
  Protected Overrides Sub ApplicationStartup(ByVal container As Nancy.TinyIoc.TinyIoCContainer, ByVal pipelines As Nancy.Bootstrapper.IPipelines)
    container.Register(_configuracion)
    Nancy.Authentication.Stateless.StatelessAuthentication.Enable(pipelines, New Nancy.Authentication.Stateless.StatelessAuthenticationConfiguration(AddressOf UsuarioDeLaPeticion))
    pipelines.BeforeRequest.AddItemToEndOfPipeline(Function(contexto) If(_configuracion.ForzarLogin AndAlso contexto.CurrentUser Is Nothing, New Nancy.Response With {.StatusCode = Net.HttpStatusCode.Unauthorized}, Nothing))
  End Sub

  Private Function UsuarioDeLaPeticion(ByVal contexto As Nancy.NancyContext) As Security.Claims.ClaimsPrincipal
    Dim cabecera As String = contexto.Request.Headers.Authorization
    If _plugin Is Nothing OrElse Not cabecera.StartsWith(BearerPrefix) Then Return Nothing
    Return _plugin.ValidarToken(cabecera.Substring(BearerPrefix.Length))
  End Function

End Class
