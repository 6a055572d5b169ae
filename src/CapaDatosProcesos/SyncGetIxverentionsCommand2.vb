Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' Answers syncgetixverentions using the xws input and output types.
''' </summary>
Public Class SyncGetIxverentionsCommand2
    Inherits BdpSocketCommand(Of xwsInputSyncGetIxverentions, xwsOutputSyncGetIxverentions)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "syncgetixverentions"
        End Get
    End Property

End Class
