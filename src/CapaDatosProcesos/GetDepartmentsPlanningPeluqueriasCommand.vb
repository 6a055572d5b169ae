Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' Answers planning.getdepts; one of the planning.* request types sharing that prefix.
''' </summary>
Public Class GetDepartmentsPlanningPeluqueriasCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetDepartmentsPlanningPeluquerias, wsOutputGetDepartmentsPlanningPeluquerias)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "planning.getdepts"
        End Get
    End Property

End Class
