' Declares a generic pipe host, whose type argument must implement IBatchProcessor and have a
' parameterless constructor, and a disposable pipe server that raises ClientConnected with the
' server stream.
Imports System.IO.Pipes
Imports CapaUtil.clsUtiles


Partial Public Class PipeHostBase(Of T0 As {IBatchProcessor, New})
    Implements IDeviceInfo

    Protected PipeName As String
    ''' <summary>
    ''' WithEvents lets the host handle ClientConnected raised by this server.
    ''' </summary>
    Protected WithEvents Server As PipeServer
    Private ReadOnly log As CapaUtil.ILog

    Private isStarted As Boolean

    Public Property IsListening As Boolean

End Class


Partial Public Class PipeServer
    Implements IDisposable


    Protected PipeName As String
    Protected maxInstances As Integer
    Protected bufferSize As Integer

    Protected security As IO.Pipes.PipeSecurity

    Public Event ClientConnected As ClientConnectedHandler

    Public Delegate Sub ClientConnectedHandler(ByVal Comando As NamedPipeServerStream)

    Protected stopRequested As Boolean
    Private disposedValue As Boolean

    Public Property IsListening As Boolean


End Class
