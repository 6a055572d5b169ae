' Answers the id "syncgetpublishprofiles" by tying the xwsInputSyncGetPublishProfiles and
' xwsOutputSyncGetPublishProfiles types to the BdpSocketCommand base.
Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class SyncGetPublishProfilesCommand2
    Inherits BdpSocketCommand(Of xwsInputSyncGetPublishProfiles, xwsOutputSyncGetPublishProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "syncgetpublishprofiles"
        End Get
    End Property

End Class
