''' <summary>
''' Declares the command identifier WebLink_getPOSArticlesList for the POS article list input and
''' output types, and nothing more.
''' </summary>
Public Class GetPosArticlesListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetPOSArticlesList, BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSArticlesList)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getPOSArticlesList
        End Get
    End Property


End Class
