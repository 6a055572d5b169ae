' Ties cxfeGetProfilesListCreateArticle to the create-article profiles input and the shared
' wsOutputGetProfilesList output; all other behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetProfilesListForCreateArticleCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputGetProfilesListCreateArticle, WebLink_Comandos_InOut.wsOutputGetProfilesList)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetProfilesListCreateArticle"
        End Get
    End Property
End Class
