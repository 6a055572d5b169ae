' The handheld's main screen and the screen after an order is accepted (the table list): their
' command handler (the CmdPpal... commands) is in no file, so each of their commands resets the
' handheld, as the order handler does with a command it doesn't know.

Public Class HomeScreenAction
    Inherits CommandTransport

    Public Sub New(ByVal Cliente As TicketPrinter)
        MyBase.New(Cliente)
    End Sub

    Public Overrides ReadOnly Property ProtocolName As String
        Get
            Return "Principal"
        End Get
    End Property

    Protected Overrides Sub SendCommand(ByVal comando As enumComandos, ByVal datos As String)
        SendReset()
    End Sub

    Protected Overrides Function SerializeCommand(ByVal comando As enumComandos, ByVal datos As String) As IO.MemoryStream
        Return Nothing
    End Function

End Class

Public Class AcceptedOrderState
    Inherits HomeScreenAction

    Public Sub New(ByVal Cliente As TicketPrinter)
        MyBase.New(Cliente)
    End Sub

End Class
