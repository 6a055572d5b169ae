' Answers the socket command id "add.appointment" by tying the wsInputAddPlanningElement and
' wsOutputAddPlanningElement types to the RenverelSocketCommand base.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class AddPlanningElementCommand2
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputAddPlanningElement, wsOutputAddPlanningElement)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "add.appointment"
        End Get
    End Property

End Class
