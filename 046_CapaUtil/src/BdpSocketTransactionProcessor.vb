''' <summary>
''' The socket transaction processor's message text, as the commands and requests use it
''' (BdpSocketCommand, BdpSocketCommandLogin, RenverelSocketRequest): no file of the first commit
''' holds this class; written from its callers, members they call only. Data travels as JSON; a
''' request is "I &lt;command&gt; &lt;id&gt; &lt;data&gt;", the form of the "O " replies the server sends back.
''' The session side (commands, logins, replies: RenverelSocketServer, BdpSocketClient) is not in
''' the files and stays out.
''' </summary>
Public Class BdpSocketTransactionProcessor

    Public Shared Function Serialize(Of T)(ByVal Datos As T) As String
        Return Newtonsoft.Json.JsonConvert.SerializeObject(Datos)
    End Function

    Public Shared Function Deserialize(Of T)(ByVal Texto As String) As T
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(Texto)
    End Function

    Public Shared Function ComposeRequestMessage(Of T)(ByVal Command As String, ByVal sGUID As String, ByVal Datos As T) As String
        Return String.Format("I {0} {1} {2}", Command, sGUID, Serialize(Datos))
    End Function

End Class
