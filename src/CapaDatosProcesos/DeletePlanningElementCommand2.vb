' Answers the id "del.appointment" by tying the wsInputDeletePlanningElement and
' wsOutputDeletePlanningElement types to the RenverelSocketCommand base.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class DeletePlanningElementCommand2
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputDeletePlanningElement, wsOutputDeletePlanningElement)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "del.appointment"
        End Get
    End Property

End Class
