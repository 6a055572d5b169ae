' Carries one read-only authentication session value of type AuthSessionInfo.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class AuthSessionResponse
    Public ReadOnly Property AuthSession As AuthSessionInfo
End Class
