' Carries a named emission for one web session, with its payload held as a string.
Imports Newtonsoft

Namespace WebSocketServer_API

    <Serializable>
    Public Class WS_EmitArgs

        Public Property renverel_session_id As String

        Public Property emit As String

        Public Property data As String

    End Class
End Namespace
