' Answers the id "planningcompact.get" with the wsInputGetPlanningPeluqueriasList and
' wsOutputGetPlanningPeluqueriasList types on the RenverelSocketCommand base class.
Imports System.Data.SqlClient
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class GetPlanningPeluqueriasListCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetPlanningPeluqueriasList, wsOutputGetPlanningPeluqueriasList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "planningcompact.get"
        End Get
    End Property

End Class
