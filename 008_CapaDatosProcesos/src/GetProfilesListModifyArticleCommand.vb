Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Shares wsOutputGetProfilesList; answers getprofilelist.to.modify for article edits.
''' </summary>
Public Class GetProfilesListModifyArticleCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetProfilesListModifyArticle, wsOutputGetProfilesList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getprofilelist.to.modify"
        End Get
    End Property

End Class
