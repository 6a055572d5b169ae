''' <summary>
''' Answers the profiles that contain one article code, copying each profile's code and name from
''' ProfileArticleService into the reply list.
''' </summary>
Public Class GetArticleProfilesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetArticleProfiles, BrabeRo.WebLink_Comandos_InOut.wsOutputGetArticleProfiles)


#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetArticleProfiles"
        End Get
    End Property

    ''' <summary>
    ''' The profiles that list the article (code and description).
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputGetArticleProfiles, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputGetArticleProfiles, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' A fresh list is set before the loop, so an article in no profile answers an empty list
        ' rather than Nothing.
        pOutputParam.ProfilesListData = New List(Of BrabeRo.WebLink_Comandos_InOut.ArticleProfilesListDataType)
        For Each Perfil As BrabeRo.WebLink_Comandos_InOut.ProfilesListInfo In New ProfileArticleService().GetArticleProfiles(pInputParam.ArtCode)
            ' Profile becomes ProfileCode and ProfileName becomes ProfileDescription, kept in the
            ' order the service returns them.
            pOutputParam.ProfilesListData.Add(New BrabeRo.WebLink_Comandos_InOut.ArticleProfilesListDataType With {.ProfileCode = Perfil.Profile, .ProfileDescription = Perfil.ProfileName})
        Next
    End Sub

    ''' <summary>
    ''' Reply for when only an error can be given: just ErrorMessage is set.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputGetArticleProfiles
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputGetArticleProfiles With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' Nothing is held between calls, so there is nothing to release.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub
#End Region

End Class
