''' <summary>
''' Declares only the command name and the request and reply types; no processing of its own is
''' shown here.
''' </summary>
Public Class GetArticleProfilesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetArticleProfiles, BrabeRo.WebLink_Comandos_InOut.wsOutputGetArticleProfiles)


#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' Literal command name, independent of the class name.
            Return "WebLink_GetArticleProfiles"
        End Get
    End Property
#End Region

End Class
