' Describes a named command that can be switched on or off.
Imports Newtonsoft
Imports Newtonsoft.Json
Namespace WebSocketServer_API

    <Serializable>
    Public Class WS_Command

        Public Property Name As String

        Public Property Enabled As Boolean

        ''' <summary>
        ''' The delegate is excluded so the callback never enters the JSON.
        ''' </summary>
        <JsonIgnore()>
        Public Property Action As Action(Of String)

        Public Property ValueToAction As String

    End Class

End Namespace
