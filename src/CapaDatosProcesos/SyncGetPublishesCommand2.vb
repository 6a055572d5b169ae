' Answers the id "syncgetpublishes" with the xwsInputSyncGetPublishes and
' xwsOutputSyncGetPublishes types on the BdpSocketCommand base.
Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class SyncGetPublishesCommand2
    Inherits BdpSocketCommand(Of xwsInputSyncGetPublishes, xwsOutputSyncGetPublishes)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "syncgetpublishes"
        End Get
    End Property

End Class
