Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' Answers syncixverentesends using the xws input and output types.
''' </summary>
Public Class SyncIxverenteSendsCommand2
    Inherits BdpSocketCommand(Of xwsInputSyncIxverenteSends, xwsOutputSyncIxverenteSends)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "syncixverentesends"
        End Get
    End Property

End Class
