''' <summary>
''' Receives text log messages produced by the WebSocket code.
''' </summary>
Public Interface ILogWebSockets
    Sub AnyadirMensage(Msg As String)
End Interface
