' Abstract base for objects shared with a web client. Under opt-in serialization, only Nombre is
' written to JSON.
Imports Newtonsoft.Json

Namespace WebSocketServer_API

    <Serializable>
    <JsonObject(MemberSerialization.OptIn)>
    Public MustInherit Class WS_ReactiveObject

        <JsonProperty>
        Public Property Nombre As String

        Public ReadOnly ListaPropiedadesVariadas As New Dictionary(Of String, Object)

        Public ReadOnly Property MyApp As WS_AplicacionCliente


    End Class

End Namespace
