' NetworkStream over a socket that the stream owns, adding a connection check and a combined
' read/write check for the command sessions and listener; Close closes the stream and then the
' socket if it still reports connected.
Imports System.Net.Sockets

Public Class TcpStream
    Inherits NetworkStream

    Public Sub New(socket As Net.Sockets.Socket)
        MyBase.New(socket, True)
    End Sub

    Public ReadOnly Property IsConnected() As Boolean

        Get
            Return Me.Socket.Connected
        End Get

    End Property

    Public Overrides Sub Close()
        MyBase.Close()
        If Me.Socket.Connected Then Me.Socket.Close()
    End Sub

    Public ReadOnly Property CanCommunicate As Boolean

        Get
            If Not Readable Or Not Writeable Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

End Class
