' Answers the id "createarticlelist" with the wsInputCreateArticlesList and
' wsOutputCreateArticlesList types on the RenverelSocketCommand base.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class CreateArticlesListCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputCreateArticlesList, wsOutputCreateArticlesList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "createarticlelist"
        End Get
    End Property

End Class
