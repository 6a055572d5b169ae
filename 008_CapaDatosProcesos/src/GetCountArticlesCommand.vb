Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Answers getcount.articles with the article count input and output types.
''' </summary>
Public Class GetCountArticlesCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetCountArticles, wsOutputGetCountArticles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getcount.articles"
        End Get
    End Property

End Class
