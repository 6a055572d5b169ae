''' <summary>
''' Answers every sales profile by handing the list from ProfileArticleService.GetAllProfiles
''' straight to the reply.
''' </summary>
Public Class GetProfilesListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetProfilesList, BrabeRo.WebLink_Comandos_InOut.wsOutputGetProfilesList)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetProfilesList"
        End Get
    End Property

    ''' <summary>
    ''' Every sales profile (code and name).
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputGetProfilesList, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputGetProfilesList, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' The service's list is assigned as it is, replacing whatever ProfilesList held; no
        ' copying or filtering happens here.
        pOutputParam.ProfilesList = New ProfileArticleService().GetAllProfiles()
    End Sub

    ''' <summary>
    ''' Error reply: only ErrorMessage is filled.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputGetProfilesList
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputGetProfilesList With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' No resources are held, so there is nothing to dispose.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub
#End Region

End Class
