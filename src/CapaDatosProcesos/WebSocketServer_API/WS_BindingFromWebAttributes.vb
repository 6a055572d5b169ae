' Carries one binding from a web session: session id, target property name and untyped value.
Imports Newtonsoft
Namespace WebSocketServer_API

    <Serializable>
    Public Class WS_BindingFromWebAttributes

        Public Property renverel_session_id As String

        Public Property propertyName As String

        Public Property value As Object

    End Class

End Namespace
