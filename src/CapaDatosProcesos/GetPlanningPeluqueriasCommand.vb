' Answers the id "planning.get" with the wsInputGetPlanningPeluquerias and
' wsOutputGetPlanningPeluquerias types on the RenverelSocketCommand base.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class GetPlanningPeluqueriasCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetPlanningPeluquerias, wsOutputGetPlanningPeluquerias)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "planning.get"
        End Get
    End Property

End Class
