Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Answers getnextarticlecode with its own input and output types.
''' </summary>
Public Class GetNextArticleCodeCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetNextArticleCode, wsOutputGetNextArticleCode)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getnextarticlecode"
        End Get
    End Property

End Class
