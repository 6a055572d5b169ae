Imports SuperSocket.ClientEngine
Imports WebSocket4Net
''' <summary>
''' Client end of the socket layer. It wraps one WebSocket4Net connection and a
''' BdpSocketTransactionProcessor that holds the registered commands and pending requests. Open must
''' succeed before Send or SendRequest can be used.
''' </summary>
Public Class BdpSocketClient
    Implements IBdpSocketCommandAdder, IDisposable
    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to whichever socket Open assigns here.
    ''' </summary>
    Private WithEvents _WebSocket As WebSocket4Net.WebSocket
    Private _Config As BdpSocketConfigClient
    Private _TransacProc As BdpSocketTransactionProcessor

    Public ReadOnly Property EstaConectado As Boolean
        Get
            ' False both before Open and after DisposeSocket or Close, because the field is then
            ' Nothing.
            Return _WebSocket IsNot Nothing AndAlso _WebSocket.State = WebSocket4Net.WebSocketState.Open
        End Get
    End Property
    Public ReadOnly Property EstaCerrado As Boolean
        Get
            Return _WebSocket Is Nothing OrElse _WebSocket.State = WebSocket4Net.WebSocketState.Closed
        End Get
    End Property


    Public Sub New(ByVal Config As BdpSocketConfigClient)
        _Config = Config
        _TransacProc = New BdpSocketTransactionProcessor
    End Sub
    ''' <summary>
    ''' Returns "" when connected and otherwise an error text. Every failure path disposes the
    ''' socket, so EstaCerrado is True afterwards.
    ''' </summary>
    Public Function Open() As String
        Try
            _WebSocket = New WebSocket4Net.WebSocket( _
                String.Format("{0}://{1}:{2}", _Config.Protocol, _Config.Ip, _Config.Port), _
                "", Nothing, Nothing, "", "")
            _WebSocket.Security.AllowUnstrustedCertificate = _Config.AllowUnstrustedCertificate
            _WebSocket.EnableAutoSendPing = _Config.EnableAutoSendPing
            _WebSocket.AutoSendPingInterval = _Config.AutoSendPingInterval
            _WebSocket.Open()
            Dim Inicio = DateTime.Now
            ' Polls every 200 ms. With the default TimeOutConectionMilliseconds of 0, any socket
            ' not open after the first 200 ms sleep gives "TIMEOUT ERROR".
            Do While _WebSocket.State <> WebSocket4Net.WebSocketState.Open
                Threading.Thread.Sleep(200)
                Dim TimeOut As TimeSpan = DateTime.Now.Subtract(Inicio)
                If TimeOut.TotalMilliseconds > _Config.TimeOutConectionMilliseconds Then
                    DisposeSocket()
                    Return "TIMEOUT ERROR"
                End If
            Loop
            If _WebSocket.State <> WebSocket4Net.WebSocketState.Open Then
                DisposeSocket()
                Return "CONNECTION ERROR"
            End If
            Return ""
        Catch ex As Exception
            DisposeSocket()
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Dispose errors are ignored, and the field is cleared so the state properties report closed.
    ''' </summary>
    Private Sub DisposeSocket()
        If _WebSocket IsNot Nothing Then
            Try
                _WebSocket.Dispose()
            Catch
            End Try
            _WebSocket = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Waits in 10 ms steps while the socket is Closing, then disposes it. Any exception is
    ''' ignored.
    ''' </summary>
    Public Sub Close()
        If _WebSocket IsNot Nothing Then
            Try
                _WebSocket.Close()
                Do While _WebSocket.State = WebSocket4Net.WebSocketState.Closing
                    Threading.Thread.Sleep(10)
                Loop
                _WebSocket.Dispose()
                _WebSocket = Nothing
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub Send(ByVal data As Byte())
        ' Needs a successful Open first, since _WebSocket is Nothing otherwise.
        _WebSocket.Send(data, 0, data.Length)
    End Sub

    Public Sub Send(ByVal sData As String)
        _WebSocket.Send(sData)
    End Sub

    Public Sub SendRequest(Request As IBdpSocketRequest)
        ' The request is registered before its message goes out. It is therefore already known to
        ' the processor that the MessageReceived handler passes the reply to.
        _TransacProc.AddRequest(Request)
        Send(Request.Message)
    End Sub

    Public Sub AddCommand(Command As IBdpSocketCommand, Optional ByVal IsEncrypted As Boolean = False) Implements IBdpSocketCommandAdder.AddCommand
        Command.IsEncrypted = IsEncrypted
        _TransacProc.AddCommand(Command)
    End Sub

    Public Sub AddCommandEX(Command As IBdpSocketCommand, IsBlock As Boolean, Optional ByVal IsEncrypted As Boolean = False) Implements IBdpSocketCommandAdder.AddCommandEX
        Command.IsEncrypted = IsEncrypted
        Command.IsBlock = IsBlock
        _TransacProc.AddCommand(Command)
    End Sub

    Public Sub AddCommandJwtAuth(Command As IBdpSocketCommand, IsBlock As Boolean, InputIsEncrypted As Boolean, OutputIsEncrypted As Boolean, NeedAuthentication As Boolean) Implements IBdpSocketCommandAdder.AddCommandJwtAuth
        Command.InputIsEncrypted = InputIsEncrypted
        Command.OutputIsEncrypted = OutputIsEncrypted
        ' Encryption here is set per direction, so the single IsEncrypted flag is forced off.
        Command.IsEncrypted = False
        Command.IsBlock = IsBlock
        Command.NeedJwtAuthentication = NeedAuthentication
        _TransacProc.AddCommand(Command)
    End Sub

    Public Sub RemoveCommand(Command As IBdpSocketCommand) Implements IBdpSocketCommandAdder.RemoveCommand
        _TransacProc.RemoveCommand(Command)
    End Sub

#Region "EVENTS"
    Private Sub _WebSocket_Opened(sender As Object, e As EventArgs) Handles _WebSocket.Opened
    End Sub

    Private Sub _WebSocket_Closed(sender As Object, e As EventArgs) Handles _WebSocket.Closed
    End Sub

    Private Sub _WebSocket_Error(ByVal sender As Object, e As ErrorEventArgs) Handles _WebSocket.Error
    End Sub

    Private Sub _WebSocket_MessageReceived(ByVal sender As Object, e As MessageReceivedEventArgs) Handles _WebSocket.MessageReceived
        Try
            ' The client passes Nothing as the session. A reply is sent back only when it is
            ' non-empty and starts with "O "; other replies and any exceptions are dropped.
            Dim sReply = _TransacProc.onMessageReceived(e.Message, Nothing)
            If sReply IsNot Nothing AndAlso sReply <> "" Then
                If sReply.StartsWith("O ") Then
                    _WebSocket.Send(sReply)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " Dispose "
    Private disposedValue As Boolean ' To detect redundant calls.
    ''' <summary>
    ''' _Config is cleared only when a socket still exists.
    ''' </summary>
    Private Sub onDisposeBase()
        If _TransacProc IsNot Nothing Then
            _TransacProc.Dispose()
            _TransacProc = Nothing
        End If
        If _WebSocket IsNot Nothing Then
            _WebSocket.Dispose()
            _WebSocket = Nothing
            _Config = Nothing
        End If
    End Sub

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                onDisposeBase()
            End If
        End If
        ' The flag is set even when disposing is False, so a later Dispose(True) would skip
        ' cleanup.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
