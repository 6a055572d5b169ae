' Ties cxfeGetProfilesListModifyArticle to the modify-article profiles input and the shared
' wsOutputGetProfilesList output; all other behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetProfilesListForModifyArticleCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputGetProfilesListModifyArticle, WebLink_Comandos_InOut.wsOutputGetProfilesList)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetProfilesListModifyArticle"
        End Get
    End Property
End Class
