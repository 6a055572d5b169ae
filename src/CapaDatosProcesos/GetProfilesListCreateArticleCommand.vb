' Answers "getprofilelist.to.createarticle" by passing the request's DeptoCode to
' ProfileArticleService.GetDepartmentProfiles and returning that list unchanged as ProfilesList.
' Nothing is validated here. CrearObjetoSalida builds the error-only output, and onDispose has
' nothing to release.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetProfilesListCreateArticleCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetProfilesListCreateArticle, wsOutputGetProfilesList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getprofilelist.to.createarticle"
        End Get
    End Property

    ''' <summary>
    ''' The profiles a new article of the department goes into: those that list the department.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetProfilesListCreateArticle, pOutputParam As wsOutputGetProfilesList, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' A new service is created on each request, and its result is assigned directly.
        pOutputParam.ProfilesList = New ProfileArticleService().GetDepartmentProfiles(pInputParam.DeptoCode)
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetProfilesList
        Return New wsOutputGetProfilesList With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
