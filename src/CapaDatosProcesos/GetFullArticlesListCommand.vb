' Ties the identifier cxfeGetFullItemsList to the GetFullArticlesList input and output types; the
' identifier says Items, not Articles.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetFullArticlesListCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetFullArticlesList, WebLink_Comandos_InOut.xwsOutputGetFullArticlesList)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetFullItemsList"
        End Get
    End Property
End Class
