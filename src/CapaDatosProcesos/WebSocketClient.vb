' Wraps a WebSocket4Net socket with its address, port, connection flag and worker thread; Dispose
' releases the socket when one exists and marks the client disposed.
Imports WebSocket4Net
Imports System.Threading

''' <summary>
''' Websocket cliente
''' </summary>
Partial Public Class WebSocketClient
    Implements IDisposable

    Private WithEvents Socket As WebSocket
    Private _url As String
    Private _port As UShort
    Private _isConnected As Boolean
    Private _worker As Thread
    Private _disposed As Boolean


    Public Sub Dispose() Implements IDisposable.Dispose
        Socket?.Dispose()
        _disposed = True
    End Sub
End Class
