' Ties cxfeCreateArticleAndUpdateProfiles to the CreateArticleAndUpdateProfiles input and output
' types, and returns it from the sID override rather than from CommandId.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class CreateArticleAndUpdateProfilesCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputCreateArticleAndUpdateProfiles, WebLink_Comandos_InOut.wsOutputCreateArticleAndUpdateProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "cxfeCreateArticleAndUpdateProfiles"
        End Get
    End Property
End Class
