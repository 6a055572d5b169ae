' Answers the id "planning.modeeditallowed" with the wsInputModeEditAllowedPlanningPeluquerias and
' wsOutputModeEditAllowedPlanningPeluquerias types on the RenverelSocketCommand base.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class ModeEditAllowedPlanningPeluqueriasCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputModeEditAllowedPlanningPeluquerias, wsOutputModeEditAllowedPlanningPeluquerias)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "planning.modeeditallowed"
        End Get
    End Property

End Class
