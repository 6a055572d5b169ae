' Ties the identifier cxfeLoginToWebLink to the wsInputLogin and wsOutputLogin types; all other
' behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class LoginCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputLogin, WebLink_Comandos_InOut.wsOutputLogin)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeLoginToWebLink"
        End Get
    End Property

End Class
