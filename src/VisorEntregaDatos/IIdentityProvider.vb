' Contract that turns a JWT string into a ClaimsPrincipal.
Imports System.Security.Claims

Public Interface IIdentityProvider
  Function GetUserIdentity(jwt As String) As ClaimsPrincipal
End Interface
