Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Shares wsOutputGetProfilesList with the other two profile list commands.
''' </summary>
Public Class GetProfilesListCreateArticleCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetProfilesListCreateArticle, wsOutputGetProfilesList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getprofilelist.to.createarticle"
        End Get
    End Property

End Class
