' Token check used by ServerHost: a bearer token goes in and a ClaimsPrincipal comes out.
Imports System.Security.Claims

Public Interface IServerPlugin
  Function ValidarToken(ByVal token As String) As ClaimsPrincipal
End Interface
