' Accepts TCP connections on a port on every local address and raises NuevaConexionEntrante once
' per connection with a TcpStream over the accepted socket. Setting PermitirConexionesEntrantes to
' True restarts the listener and queues an accept; each completed accept queues the next before
' raising the event, so several connections can be handled at once on different threads. Stream
' and socket are closed when the handler returns, and setting the property to False stops the
' listener.
Imports System.Net.Sockets
Imports System.Net

Public Class TcpManager

    Private Class TcpListenerActive
        Inherits TcpListener
        Implements IDisposable

        Public Sub New(LocalAddress As IPAddress, Port As Integer)
            MyBase.New(LocalAddress, Port)
        End Sub

        ''' <summary>
        ''' Exposes the protected Active flag of TcpListener.
        ''' </summary>
        Public Function ActiveListener() As Boolean
            Return MyBase.Active
        End Function

#Region "IDisposable Support"
        Private disposedValue As Boolean
        Protected Overridable Sub Dispose(disposing As Boolean)
            If Not Me.disposedValue Then
                If disposing Then
                End If

                ' Stop runs once, whether or not disposing is True.
                MyBase.Stop()
            End If
            Me.disposedValue = True
        End Sub
        ' Visual Basic agregó este código para implementar correctamente el patrón Disposable.
        Public Sub Dispose() Implements IDisposable.Dispose
            ' No cambie este código. Coloque el código de limpieza en Dispose(disposing As Boolean).
            Dispose(True)
        End Sub
#End Region
    End Class

    Protected _Port As Integer
    Public Event NuevaConexionEntrante(canal As TcpStream)

    Private TcpListenerServer As TcpListenerActive
    Public ReadOnly Property InitError As String
    Protected _PermitirConexionesEntrantes As Boolean

    Public Sub New(Port As Integer)
        _Port = Port
        _InitError = ""
    End Sub


    Public Property PermitirConexionesEntrantes As Boolean

        Get
            Return _PermitirConexionesEntrantes
        End Get

        Set(Value As Boolean)
            Me._PermitirConexionesEntrantes = Value

            If Me._PermitirConexionesEntrantes Then
                _InitError = EscuchaEnBackgroungIniciar()
                ' On failure the message stays in InitError and the property reads back False, so
                ' callers can check either.
                If _InitError <> "" Then _PermitirConexionesEntrantes = False
            Else
                EscuchaEnBackgroungFinalizar()
            End If
        End Set
    End Property

    'NOTA: No hay timeout para cerrar la última conexión. 

    Private Sub EscuchaEnBackgroungFinalizar()
        Try
            If TcpListenerServer IsNot Nothing Then
                TcpListenerServer.Stop()
                TcpListenerServer.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Function EscuchaEnBackgroungIniciar() As String
        Try
            ' Stops any listener from an earlier start so the port is free for the new one.
            EscuchaEnBackgroungFinalizar()

            TcpListenerServer = New TcpListenerActive(System.Net.IPAddress.Any, _Port)
            TcpListenerServer.Start()
            TcpListenerServer.BeginAcceptSocket(AddressOf EscuchaEnBackgroungCallBack, TcpListenerServer)
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

    Private Sub EscuchaEnBackgroungCallBack(iar As IAsyncResult)
        Dim lTcpListenerServer As TcpListenerActive = Nothing
        Dim Skt As Socket = Nothing

        Try
            lTcpListenerServer = DirectCast(iar.AsyncState, TcpListenerActive)

            ' When connections are no longer allowed, the pending accept is not ended; the
            ' listener is stopped and no further accept is queued.
            If _PermitirConexionesEntrantes Then
                Try
                    Skt = lTcpListenerServer.EndAcceptSocket(iar)
                Catch ex As SocketException
                    ' A failed accept leaves Skt empty; the next accept is still queued below.
                    Skt = Nothing
                End Try
            Else
                If lTcpListenerServer IsNot Nothing Then lTcpListenerServer.Stop()
                Exit Sub
            End If


            If lTcpListenerServer Is Nothing Then Exit Sub
            ' Queued before handling this connection, so new clients are accepted while the
            ' handler below runs. An exception other than SocketException from EndAcceptSocket
            ' skips this and ends the accept chain for that listener.
            lTcpListenerServer.BeginAcceptSocket(AddressOf EscuchaEnBackgroungCallBack, lTcpListenerServer)


            If Skt Is Nothing Then Exit Sub

            'Nueva conexión entrante detectada
            Using Canal As New TcpStream(Skt)
                ' Raised synchronously: the Using and the Finally close the stream and socket only
                ' after every handler has returned.
                RaiseEvent NuevaConexionEntrante(Canal)
            End Using
        Catch
        Finally
            Try
                If Skt IsNot Nothing Then
                    Skt.Close()
                    Skt.Dispose()
                    Skt = Nothing
                End If
            Catch
            End Try

        End Try
    End Sub


End Class
