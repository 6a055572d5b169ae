' Answers the id "send.reminder" by tying the wsInputSendAppointmentReminder and
' wsOutputSendAppointmentReminder types to the BdpSocketCommand base class.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class SendAppointmentReminderCommand2
    Inherits CapaUtil.BdpSocketCommand(Of wsInputSendAppointmentReminder, wsOutputSendAppointmentReminder)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "send.reminder"
        End Get
    End Property

End Class
