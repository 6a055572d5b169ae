' Answers the id "syncdeletepublish" by tying the xwsInputSyncDeletePublish and
' xwsOutputSyncDeletePublish types to the BdpSocketCommand base.
Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class SyncDeletePublishCommand2
    Inherits BdpSocketCommand(Of xwsInputSyncDeletePublish, xwsOutputSyncDeletePublish)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "syncdeletepublish"
        End Get
    End Property

End Class
