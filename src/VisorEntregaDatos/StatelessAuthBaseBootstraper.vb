' Sets up a Nancy application so that each request is authenticated from a bearer token. At
' startup, the server configuration is registered in the container and stateless authentication is
' enabled with onAuthenticate as its callback. For each request, onAuthenticate takes the token,
' lets the optional permission checker reject it, and then asks the identity provider for the
' principal. Returning Nothing leaves the request unauthenticated.
Imports Nancy
Imports Nancy.Authentication.Stateless
Imports Nancy.Bootstrapper
Imports Nancy.TinyIoc

Public Class StatelessAuthBaseBootstraper
    Inherits DefaultNancyBootstrapper
    Protected ReadOnly _permissionChecker As IPermissionChecker
    Private ReadOnly _identityProvider As IIdentityProvider
    Private Const _bearerDeclaration As String = "Bearer "

    Private ReadOnly mConfigServer As ConfiguracionServidorSeguro
    Public Sub New(ByVal configServer As ConfiguracionServidorSeguro, ByVal identityProvider As IIdentityProvider, ByVal permissionChecker As IPermissionChecker)
        _identityProvider = identityProvider
        _permissionChecker = permissionChecker
        mConfigServer = configServer
    End Sub
    Protected Overrides Sub ApplicationStartup(container As TinyIoCContainer, pipelines As IPipelines)
        Dim configuration = _
        New StatelessAuthenticationConfiguration(Function(ByVal context As NancyContext)
                                                     Return Me.onAuthenticate(context, _identityProvider)
                                                 End Function)
        ' Makes the server configuration available to anything the container resolves.
        container.Register(mConfigServer)
        StatelessAuthentication.[Enable](pipelines, configuration)
    End Sub

    Protected Function onAuthenticate(ByVal context As NancyContext, ByVal identityProvider As IIdentityProvider) As Security.Claims.ClaimsPrincipal
        Dim authorizationHeader As String = context.Request.Headers.Authorization
        ' The prefix match ignores case, so "bearer abc" passes and gives the token "abc". A
        ' header without the prefix and its trailing space returns Nothing.
        If (authorizationHeader.Length = 0) OrElse Not authorizationHeader.StartsWith(_bearerDeclaration, StringComparison.OrdinalIgnoreCase)
            Return Nothing
        End If
        Dim jwt As String = authorizationHeader.Substring(_bearerDeclaration.Length)
        ' The checker sees the client address.
        Dim ipCliente As String = context.Request.UserHostAddress
        ' With no checker supplied, the extracted token goes straight to the identity provider.
        If _permissionChecker IsNot Nothing Then
            Dim ok = _permissionChecker.CheckAccesRule(jwt, ipCliente, mConfigServer.Puerto, context.Request.Url)
            If Not ok Then Return Nothing
        End If

        Return identityProvider.GetUserIdentity(jwt)
    End Function
End Class
