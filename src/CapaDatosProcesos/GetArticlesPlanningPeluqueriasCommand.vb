' Answers the id "planning.getarticles" with the wsInputGetArticlesPlanningPeluquerias and
' wsOutputGetArticlesPlanningPeluquerias types on the RenverelSocketCommand base class.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class GetArticlesPlanningPeluqueriasCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetArticlesPlanningPeluquerias, wsOutputGetArticlesPlanningPeluquerias)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "planning.getarticles"
        End Get
    End Property

End Class
