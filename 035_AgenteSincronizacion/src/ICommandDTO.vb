Namespace Global.RecursosComunes.Community

    ''' <summary>
    ''' A command that travels between the agent's client and server: its number, its request and
    ''' result as lists of byte arrays, and what it does when run on the other side.
    ''' </summary>
    Public Interface ICommandDTO
        Function Index() As Integer
        Sub onException(ByVal msg As String)
        Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Sub onSessionClosed()
        Function SerializeRequest() As List(Of Byte())
        Sub DeserializeRequest(ByVal values As List(Of Byte()))
        Function SerializeResult() As List(Of Byte())
        Sub DeserializeResult(ByVal values As List(Of Byte()))
    End Interface
End Namespace
