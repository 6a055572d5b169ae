' Answers "getprofilelist.to.modify" by passing the request's ArtCode to
' ProfileArticleService.GetArticleProfiles and returning that list unchanged as ProfilesList.
' Nothing is validated here. CrearObjetoSalida builds the error-only output, and onDispose has
' nothing to release.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetProfilesListModifyArticleCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetProfilesListModifyArticle, wsOutputGetProfilesList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getprofilelist.to.modify"
        End Get
    End Property

    ''' <summary>
    ''' The profiles an article edit reaches: those that list the article.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetProfilesListModifyArticle, pOutputParam As wsOutputGetProfilesList, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' A new service is created on each request, and its result is assigned directly.
        pOutputParam.ProfilesList = New ProfileArticleService().GetArticleProfiles(pInputParam.ArtCode)
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetProfilesList
        Return New wsOutputGetProfilesList With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
