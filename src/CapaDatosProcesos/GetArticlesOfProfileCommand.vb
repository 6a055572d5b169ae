''' <summary>
''' Binds the articles-of-profile request and reply to "WebLink_GetArticlesOfProfile"; only the
''' identifier is overridden, so processing comes from the generic base.
''' </summary>
Public Class GetArticlesOfProfileCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetArticlesOfProfile, BrabeRo.WebLink_Comandos_InOut.wsOutputGetArticlesOfProfile)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetArticlesOfProfile"
        End Get
    End Property
#End Region

End Class
