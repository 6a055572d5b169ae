' Runs a SuperWebSocket server that answers client messages and can also push requests to
' connected clients. Configuracion turns a RenverelSocketConfigServer into SuperSocket root and
' server configs and calls Setup. ServiceStart stops any running instance, reconfigures it and
' starts it again. Connected clients are kept in _SessionList as BdpSocketSession objects keyed by
' SessionID, added on connect and removed on close. Each received text goes with its session to
' BdpSocketTransactionProcessor, which holds the registered commands, the login handler and the
' pending requests, and only replies beginning with "O " are sent back.
Imports SuperWebSocket
Imports SuperSocket.SocketEngine
Imports SuperSocket.SocketBase
Imports SuperSocket.SocketBase.Config
Imports System.Net
Imports System.Threading

''' <summary>
''' Wraps a SuperWebSocket server. Configuracion applies RenverelSocketConfigServer, sessions
''' are tracked by SessionID, and text messages go through BdpSocketTransactionProcessor.
''' </summary>
Public Class RenverelSocketServer
    Implements IDisposable
    Implements IBdpServicioExterno
    Implements IBdpSocketCommandAdder

    Protected WithEvents _WsServer As New WebSocketServer
    Protected _WsServerFactory As New SocketServerFactory
    Protected _WsRootConfig As New RootConfig
    Protected _WsServerConfig As New ServerConfig
    Protected _Config As RenverelSocketConfigServer
    ''' <summary>
    ''' When True, NewMessageReceived writes each message and its response to a daily log file.
    ''' </summary>
    Private ReadOnly _activarLog As Boolean
    Protected _TransacProc As BdpSocketTransactionProcessor
    ''' <summary>
    ''' Every access locks the dictionary itself, because connect, close and message handlers all
    ''' read or change it.
    ''' </summary>
    Protected _SessionList As New Dictionary(Of String, BdpSocketSession)

    ''' <summary>
    ''' Gives the processor only the login command; the other constructor also passes a JWT
    ''' validator and stateless auth settings to it.
    ''' </summary>
    Public Sub New(ByVal Config As RenverelSocketConfigServer, ByVal Login As IBdpSocketCommandLogin, ByVal ActivarLog As Boolean)
        _Config = Config
        _activarLog = ActivarLog
        _TransacProc = New BdpSocketTransactionProcessor()
        _TransacProc.SetCommandLogin(Login)
    End Sub

    Public Sub New(ByVal Config As RenverelSocketConfigServer, ByVal Login As IBdpSocketCommandLogin, ByVal tokenValidator As IJWTValidator, ByVal statelessAuthConfig As IStatelessAuthConfig, ByVal ActivarLog As Boolean)
        _Config = Config
        _activarLog = ActivarLog
        _TransacProc = New BdpSocketTransactionProcessor(tokenValidator, statelessAuthConfig)
        _TransacProc.SetCommandLogin(Login)
    End Sub

    ''' <summary>
    ''' Returns "" on success, otherwise an error text. The first failing check returns before
    ''' Setup runs. The cast throws if the argument is not a RenverelSocketConfigServer.
    ''' </summary>
    Public Function Configuracion(config1 As IConfiguracionServicioExterno) As String Implements IBdpServicioExterno.Configuracion
        Dim config As RenverelSocketConfigServer = CType(config1, RenverelSocketConfigServer)
        If config.EsConexionSSL Then
            ' The host, certificate and store-binding checks run in this order and return their
            ' error text at once; _WsServerConfig is not touched until all of them pass.
            Dim sError As String = BdpSocketCertificates.CheckHostList(config.ListeningDomain)
            If sError <> "" Then
                Return sError
            End If
            sError = BdpSocketCertificates.ComprobarCertificado(config)
            If sError <> "" Then
                Return sError
            End If
            Dim certificate As New CertificateConfig
            If config.CertificateStore Then
                Dim sStoreName As String = ""
                Dim sThumbprint As String = ""
                ' The store name and thumbprint come back through ByRef arguments that start as
                ' "".
                sError = BdpSocketCertificates.AsociarCertificadoSSL_ToPort(config, sStoreName, sThumbprint)
                If sError <> "" Then
                    Return sError
                End If
                certificate.StoreName = sStoreName
                certificate.Thumbprint = sThumbprint.ToLower 'SI NO SE PONE EN minúsculas da un error de loquesea'
            Else
                certificate.FilePath = config.CertificatePath
                certificate.Password = config.CertificatePassword
            End If
            _WsServerConfig.Certificate = certificate
            _WsServerConfig.Security = "tls"
        Else
            ' Without TLS the certificate checks are skipped and the server listens in plain text.
            _WsServerConfig.Security = ""
        End If

        _WsRootConfig.Isolation = IsolationMode.Process

        _WsServerConfig.Name = config.ListeningDomain

        _WsServerConfig.Ip = If(config.IpAddress Is IPAddress.Any, "Any", config.IpAddress.ToString)
        _WsServerConfig.Port = config.Puerto
        Select Case config.ListeningMode
            Case RenverelSocketConfigServer.ConectionMode.Tcp
                _WsServerConfig.Mode = SocketMode.Tcp

            Case RenverelSocketConfigServer.ConectionMode.Udp
                _WsServerConfig.Mode = SocketMode.Udp
        End Select

        ' For example, a limit of 200 is applied, while -1 or 0 leaves the ServerConfig default.
        If config.NumeroMaximaDeConexiones > 0 Then
            _WsServerConfig.MaxConnectionNumber = config.NumeroMaximaDeConexiones
        End If

        _WsServerConfig.TextEncoding = ""
        ' Caps the request length SuperSocket accepts at 10485760 bytes.
        _WsServerConfig.MaxRequestLength = RenverelSocketConfigServer.MaxRequestLength

        ' A False from Setup gives translated text 16302, and True gives "", which callers test
        ' for success.
        If Not _WsServer.Setup(_WsRootConfig,
                               _WsServerConfig,
                               _WsServerFactory) Then
            Return Traducs.Traducs.Traduc(16302) 'Error en la configuración del servicio'
        Else
            Return ""
        End If
    End Function

    Public Overridable Function ServiceStart() As String
        Try
            ' Stopping first lets ServiceStart be called again to restart with changed settings;
            ' Configuracion then runs on the stopped server.
            ServiceStop()
            Dim sError As String = Configuracion(_Config)
            If sError <> "" Then
                Return sError
            End If
            _WsServer.Start()
            ' Polls every 10 ms, with no upper limit, until the server leaves Starting; any state
            ' other than Running afterwards is reported as a start error.
            While _WsServer.State = ServerState.Starting
                Thread.Sleep(10)
            End While
            If _WsServer.State <> ServerState.Running Then
                Return Traducs.Traducs.Traduc(16303) 'Error en el inicio del servicio''
            End If
            Return ""
        Catch ex As Exception
            ' Exceptions become the start error text plus the exception message, so callers only
            ' need to check for "".
            Return Traducs.Traducs.Traduc(16303) & vbNewLine & ex.Message 'Error en el inicio del servicio''
        End Try
    End Function


    Public Function Iniciar() As String Implements IBdpServicioExterno.Iniciar
        Throw New NotImplementedException()
    End Function

    Public Overridable Sub ServiceStop()
        Try
            ' Only a running server is stopped; the code waits in 10 ms steps until Stopping ends,
            ' and any exception is swallowed so ServiceStart can continue.
            If _WsServer.State = ServerState.Running Then
                _WsServer.Stop()
                While _WsServer.State = ServerState.Stopping
                    Thread.Sleep(10)
                End While
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Function Parar() As String Implements IBdpServicioExterno.Parar
        Throw New NotImplementedException()
    End Function

    Public Function SendRequest(ByVal Request As IBdpSocketRequest, ByVal SessionID As String) As Boolean
        ' Returns False only when the server has no session with this ID, and in that case the
        ' request is not registered.
        Dim oSession As WebSocketSession = _WsServer.GetSessionByID(SessionID)
        If oSession Is Nothing Then
            Return False
        Else
            ' Registered before sending, so the processor already holds the request when the
            ' client's answer arrives.
            _TransacProc.AddRequest(Request)
            oSession.Send(Request.Message)
            Return True
        End If
    End Function

    Public Sub AddCommand(ByVal Command As IBdpSocketCommand, Optional ByVal IsEncrypted As Boolean = False) Implements IBdpSocketCommandAdder.AddCommand
        ' AddCommand leaves IsBlock at whatever value the command already had.
        Command.IsEncrypted = IsEncrypted
        _TransacProc.AddCommand(Command)
    End Sub

    Public Sub AddCommandEX(ByVal Command As IBdpSocketCommand, ByVal IsBlock As Boolean, Optional ByVal IsEncrypted As Boolean = False) Implements IBdpSocketCommandAdder.AddCommandEX
        Command.IsEncrypted = IsEncrypted
        Command.IsBlock = IsBlock
        _TransacProc.AddCommand(Command)
    End Sub

    Public Sub AddCommandJwtAuth(ByVal Command As IBdpSocketCommand, ByVal IsBlock As Boolean, ByVal InputIsEncrypted As Boolean, ByVal OutputIsEncrypted As Boolean, ByVal NeedJwtAuthenticacion As Boolean) Implements IBdpSocketCommandAdder.AddCommandJwtAuth
        ' IsEncrypted is forced off here, and encryption is driven by the separate input and
        ' output flags instead.
        Command.InputIsEncrypted = InputIsEncrypted
        Command.OutputIsEncrypted = OutputIsEncrypted
        Command.IsEncrypted = False
        Command.IsBlock = IsBlock
        Command.NeedJwtAuthentication = NeedJwtAuthenticacion
        _TransacProc.AddCommand(Command)
    End Sub

    Public Sub RemoveCommand(ByVal Command As IBdpSocketCommand) Implements IBdpSocketCommandAdder.RemoveCommand
        _TransacProc.RemoveCommand(Command)
    End Sub

    Private Sub _WsServer_NewSessionConnected(ByVal session As WebSocketSession) Handles _WsServer.NewSessionConnected
        Dim sIP As String = session.SocketSession.RemoteEndPoint.ToString.Split(":"c).FirstOrDefault()
        SyncLock _SessionList
            ' If a SessionID repeats, the first entry is kept and the new one is ignored.
            If Not _SessionList.ContainsKey(session.SessionID) Then
                Dim oNewRenverelSocketSession As New BdpSocketSession(session.AppServer.Config.Ip, session.AppServer.Config.Port, sIP)
                oNewRenverelSocketSession.SessionID = session.SessionID
                oNewRenverelSocketSession.Login = ""
                oNewRenverelSocketSession.Password = ""
                ' Login and password start empty, and PasswordNeeded follows ForzarLogin as it
                ' stands at connect time.
                oNewRenverelSocketSession.PasswordNeeded = _Config.ForzarLogin
                oNewRenverelSocketSession.AccessList = _Config.AccessList
                oNewRenverelSocketSession.UseEncryptedAccess = _Config.UseEncryptedAccess
                oNewRenverelSocketSession.EncryptedAccess = _Config.EncryptedAccess
                _SessionList.Add(session.SessionID, oNewRenverelSocketSession)
            End If
        End SyncLock
    End Sub

    Private Sub _WsServer_SessionClosed(ByVal session As WebSocketSession, ByVal value As CloseReason) Handles _WsServer.SessionClosed
        SyncLock _SessionList
            ' Unknown IDs are ignored, so a close for a session that was never added changes
            ' nothing.
            If _SessionList.ContainsKey(session.SessionID) Then
                _SessionList.Remove(session.SessionID)
            End If
        End SyncLock
    End Sub

    Private Sub _WsServer_NewMessageReceived(ByVal session As WebSocketSession, ByVal value As String) Handles _WsServer.NewMessageReceived
        ' Any exception, including a logging failure, is swallowed here and never reaches the
        ' server's event dispatch.
        Try
            Dim oRenverelSocketSession As BdpSocketSession
            SyncLock _SessionList
                ' Messages from sessions not in the list are dropped without a reply. The lock
                ' covers only the lookup, so processing a message does not block connect or close
                ' events.
                If Not _SessionList.ContainsKey(session.SessionID) Then
                    Return
                End If
                oRenverelSocketSession = _SessionList.Item(session.SessionID)
            End SyncLock
            ' The file name is the current date in yyyyMMdd form plus "_Sinqro"; the object is
            ' built for every message, even when logging is off.
            Dim logSinqro = New LogEnFichero(zClsAplicacion.Rutas.Logs, $"{Date.Now:yyyyMMdd}_Sinqro", "")
            ' The same id prefixes the request line and the response line, so the two can be
            ' paired in the log.
            Dim idConsulta As String = Guid.NewGuid.ToString()

            If _activarLog Then
                logSinqro.Activar()
                logSinqro.AnyadirMensaje($"(Consulta: {idConsulta}) => {value}")
            End If

            ' The session object goes along with the text, so the processor sees that connection's
            ' login and access settings.
            Dim sResponse As String = _TransacProc.onMessageReceived(value, oRenverelSocketSession)

            If _activarLog Then
                logSinqro.AnyadirMensaje($"(Consulta: {idConsulta}) => {sResponse}")
                logSinqro.Desactivar()
            End If

            If sResponse IsNot Nothing AndAlso sResponse <> "" Then
                ' Only responses beginning with "O " reach the client, and any other non-empty
                ' response is dropped.
                If sResponse.StartsWith("O ") Then
                    session.Send(sResponse)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub onDisposeBase()
        ' The processor is disposed before the server; setting the fields to Nothing makes a
        ' second call skip both blocks.
        If _TransacProc IsNot Nothing Then
            _TransacProc.Dispose()
            _TransacProc = Nothing
        End If
        If Not _WsServer Is Nothing Then
            _WsServer.Dispose()
            _WsServer = Nothing
            _WsServerFactory = Nothing
            _WsRootConfig = Nothing
            _WsServerConfig = Nothing
            _Config = Nothing
        End If
    End Sub

    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            ' Cleanup only runs on an explicit Dispose; disposedValue is set either way, so later
            ' calls do nothing.
            If disposing Then
                onDisposeBase()
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic agregó este código para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el método Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
