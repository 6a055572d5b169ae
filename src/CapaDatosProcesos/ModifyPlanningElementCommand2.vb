Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' Answers modif.appointment, alongside add.appointment and del.appointment.
''' </summary>
Public Class ModifyPlanningElementCommand2
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputModifyPlanningElement, wsOutputModifyPlanningElement)

    ''' <summary>
    ''' Overrides the base command's identifier with a constant, so every instance of this class
    ''' reports the same string.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            ' Changing this literal changes only the reported identifier, not the message types
            ' fixed by the base class's type arguments.
            Return "modif.appointment"
        End Get
    End Property

End Class
