' Contract that checks a token against stateless auth settings and yields a principal.
Imports System.Security.Principal

Namespace Weblink_Interfaces
Public Interface IJWTValidator

  Function Validate(token As String, statelessAuthSetting As IStatelessAuthConfig) As IPrincipal

End Interface
End Namespace
