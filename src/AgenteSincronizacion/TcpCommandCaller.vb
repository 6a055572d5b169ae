''' <summary>
''' Opens one TCP connection to a given address and port when constructed and hands out command
''' sessions over it. A failed connect is only logged, so the object still exists and GetInvoker
''' returns Nothing for it. Dispose closes the socket.
''' </summary>
Public Class TcpCommandCaller
    Implements ICommandCaller

    Protected _Address As Net.IPAddress
    Protected _Port As Integer
    Protected _TimeOut As Integer
    Protected _Socket As Net.Sockets.Socket
    Private _Log As ILog


#Region "IDisposable Support"
    Private disposedValue As Boolean

    Sub New(Address As Net.IPAddress, Port As Integer, TimeOut As Integer)
        _Address = Address
        _Port = Port
        _TimeOut = TimeOut

        If LogsMasivos.Activo Then
            _Log = New LogEnFichero("ComandosTCPCaller")
        Else
            _Log = New LogEnNULL()
        End If

        Try
            _Socket = New Net.Sockets.Socket(Net.Sockets.SocketType.Stream, Net.Sockets.ProtocolType.Tcp)
            ' TimeOut applies to sends only, in milliseconds; connecting and receiving get no
            ' timeout here.
            _Socket.SendTimeout = _TimeOut
            _Socket.Connect(_Address, _Port)
            _Log.AnyadirMensaje("New TCPCaller: Conectado con {0}:{1}", _Address, _Port)
        Catch ex As Exception
            _Log.AnyadirMensaje("New TCPCaller: No se ha podido conectar con {0}:{1}", _Address, _Port)
        End Try

    End Sub


    Function GetInvoker() As ICommandCallSession Implements ICommandCaller.GetInvoker

        Try
            ' Creating the stream fails when the socket is not connected, which lands in the Catch
            ' below. The stream owns the socket, so closing the returned session also closes this
            ' caller's socket and a later GetInvoker would fail.
            Dim Canal As New TcpStream(_Socket)
            Return New TcpCommandCallSession(Canal, _Log)
        Catch ex As Exception
            'Si salta la excepción no se ha podido crear el canal (probablemente es porque el _Socket no está conectado.
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion("TCPCaller getinvoker", ex))
            Return Nothing
        End Try


    End Function


    Private Sub LiberarRecursos()
        Try
            If _Socket IsNot Nothing Then
                _Socket.Close()
                _Socket.Dispose()
                _Socket = Nothing
            End If
        Catch ex As Exception
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion("New TCPCaller", ex))
        End Try
    End Sub

    

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            ' Runs once thanks to disposedValue; errors while closing are logged, not thrown.
            LiberarRecursos()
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
