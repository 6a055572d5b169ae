' Answers the id "synccreatepublish" by tying the xwsInputSyncCreatePublish and
' xwsOutputSyncCreatePublish types to the BdpSocketCommand base.
Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class SyncCreatePublishCommand2
    Inherits BdpSocketCommand(Of xwsInputSyncCreatePublish, xwsOutputSyncCreatePublish)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "synccreatepublish"
        End Get
    End Property

End Class
