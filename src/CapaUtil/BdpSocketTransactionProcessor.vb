''' <summary>
''' The socket transaction processor, on both ends of a connection: RenverelSocketServer hands it
''' each message with the client's session, BdpSocketClient with none.
''' Written from its callers, the commands, the requests and the session, members
''' they call only. Data travels as JSON; a request is "I &lt;command&gt; &lt;id&gt; &lt;data&gt;" and
''' its reply "O &lt;command&gt; &lt;id&gt; &lt;data&gt;". A request runs the command whose sID it
''' names (the login command always); a reply ends the pending request with its id.
''' Before a command runs, the session is checked: a command that needs JWT authentication carries
''' the token as the first word of its data ("I &lt;command&gt; &lt;id&gt; &lt;token&gt; &lt;data&gt;"),
''' which the token validator must accept, and the session takes the token's login; any other command,
''' where the session must log in, needs the login the login command gave the session and an
''' AccessList entry of that login and password for the command or "*". An encrypted command's data
''' travels as AES in Base64 (RenverelSocketAESencryption), keyed with its login's password (from
''' EncryptedAccess when the session uses encrypted access) and the login as IV. A refused command
''' answers with its own Fail output, unencrypted.
''' </summary>
Public Class BdpSocketTransactionProcessor
    Implements IDisposable

    Private ReadOnly _TokenValidator As IJWTValidator
    Private ReadOnly _StatelessAuthConfig As IStatelessAuthConfig
    Private _CommandLogin As IBdpSocketCommandLogin
    Private _Commands As New BdpSocketCommandList
    ''' <summary>
    ''' The requests sent and not yet answered, by their sGUID.
    ''' </summary>
    Private ReadOnly _Requests As New Dictionary(Of String, IBdpSocketRequest)

    Public Sub New()
    End Sub

    Public Sub New(ByVal tokenValidator As IJWTValidator, ByVal statelessAuthConfig As IStatelessAuthConfig)
        _TokenValidator = tokenValidator
        _StatelessAuthConfig = statelessAuthConfig
    End Sub

    Public Shared Function Serialize(Of T)(ByVal Datos As T) As String
        Return Newtonsoft.Json.JsonConvert.SerializeObject(Datos)
    End Function

    Public Shared Function Deserialize(Of T)(ByVal Texto As String) As T
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(Texto)
    End Function

    Public Shared Function ComposeRequestMessage(Of T)(ByVal Command As String, ByVal sGUID As String, ByVal Datos As T) As String
        Return String.Format("I {0} {1} {2}", Command, sGUID, Serialize(Datos))
    End Function

    Public Sub SetCommandLogin(ByVal Login As IBdpSocketCommandLogin)
        _CommandLogin = Login
    End Sub

    ''' <summary>
    ''' The command's flags are already set by the server's or client's AddCommand.
    ''' </summary>
    Public Sub AddCommand(ByVal Command As IBdpSocketCommand)
        SyncLock _Commands.Commands
            _Commands.Commands.Add(Command)
        End SyncLock
    End Sub

    Public Sub RemoveCommand(ByVal Command As IBdpSocketCommand)
        _Commands.RemoveCommand(Command)
    End Sub

    ''' <summary>
    ''' Registers a request before its message is sent; requests that finished unanswered (timed out
    ''' or aborted) are dropped here.
    ''' </summary>
    Public Sub AddRequest(ByVal Request As IBdpSocketRequest)
        SyncLock _Requests
            For Each sGUID As String In (From R In _Requests Where Not R.Value.IsRunning Select R.Key).ToList
                _Requests.Remove(sGUID)
            Next
            _Requests(Request.sGUID) = Request
        End SyncLock
    End Sub

    ''' <summary>
    ''' Returns the reply to send ("O ..."), or "" when nothing is to be sent: a reply received, an
    ''' unknown command or a message in no known form.
    ''' </summary>
    Public Function onMessageReceived(ByVal sMessage As String, ByVal Session As BdpSocketSession) As String
        Dim Partes() As String = sMessage.Split(New Char() {" "c}, 4)
        If Partes.Length < 3 Then Return ""
        Dim sCommand As String = Partes(1)
        Dim sGUID As String = Partes(2)
        Dim sData As String = If(Partes.Length > 3, Partes(3), "")
        Select Case Partes(0)
            Case "I"
                Dim sReply As String
                If _CommandLogin IsNot Nothing AndAlso sCommand = _CommandLogin.sID Then
                    sReply = _CommandLogin.ExecuteLogin(sData, Session)
                Else
                    Dim Command As IBdpSocketCommand
                    SyncLock _Commands.Commands
                        Command = _Commands.Commands.Find(Function(C) C.sID = sCommand)
                    End SyncLock
                    If Command Is Nothing Then Return ""
                    sReply = ExecuteCommand(Command, sData, Session)
                End If
                Return String.Format("O {0} {1} {2}", sCommand, sGUID, sReply)
            Case "O"
                Dim Request As IBdpSocketRequest = Nothing
                SyncLock _Requests
                    If _Requests.TryGetValue(sGUID, Request) Then _Requests.Remove(sGUID)
                End SyncLock
                If Request IsNot Nothing Then Request.EndTransaction(sData)
        End Select
        Return ""
    End Function

    Private Function ExecuteCommand(ByVal Command As IBdpSocketCommand, ByVal sData As String, ByVal Session As BdpSocketSession) As String
        If Command.NeedJwtAuthentication Then
            Dim Partes() As String = sData.Split(New Char() {" "c}, 2)
            sData = If(Partes.Length > 1, Partes(1), "")
            If Not ValidarToken(Partes(0), Session) Then
                Return Command.Fail("TOKEN NO VÁLIDO PARA EJECUTAR ESTE COMANDO.")
            End If
        ElseIf Session IsNot Nothing AndAlso Session.PasswordNeeded Then
            If String.IsNullOrEmpty(Session.Login) Then
                Return Command.Fail("DEBE HACER LOGIN PARA EJECUTAR ESTE COMANDO.")
            End If
            If Not Session.AccessList.Exists(Function(A) A.Login = Session.Login AndAlso A.Password = Session.Password AndAlso (A.Command = "*" OrElse A.Command = Command.sID)) Then
                Return Command.Fail("NO TIENE ACCESO A ESTE COMANDO.")
            End If
        End If

        Dim EntradaEncriptada As Boolean = Command.IsEncrypted OrElse Command.InputIsEncrypted
        Dim SalidaEncriptada As Boolean = Command.IsEncrypted OrElse Command.OutputIsEncrypted
        Dim sClave As String = ""
        If EntradaEncriptada OrElse SalidaEncriptada Then
            sClave = ClaveDeLaSesion(Session)
            If sClave = "" Then
                Return Command.Fail("NO HAY CLAVE PARA ESTE COMANDO ENCRIPTADO.")
            End If
        End If
        If EntradaEncriptada Then
            Try
                sData = RenverelSocketAESencryption.DecryptStringFromBase64string(sData, sClave, Session.Login)
            Catch ex As Exception
                Return Command.Fail("LOS DATOS ENCRIPTADOS NO SON VÁLIDOS.")
            End Try
        End If

        Dim sReply As String = Command.Execute(sData, Session)
        If SalidaEncriptada AndAlso sReply <> "" Then
            sReply = RenverelSocketAESencryption.EncryptStringToBase64string(sReply, sClave, Session.Login)
        End If
        Return sReply
    End Function

    ''' <summary>
    ''' The validator is handed the session where there is one; the token's login becomes the
    ''' session's.
    ''' </summary>
    Private Function ValidarToken(ByVal sToken As String, ByVal Session As BdpSocketSession) As Boolean
        If _TokenValidator Is Nothing OrElse sToken = "" Then Return False
        Try
            Dim Usuario As System.Security.Principal.IPrincipal
            If Session Is Nothing Then
                Usuario = _TokenValidator.Validate(sToken, _StatelessAuthConfig)
            Else
                Usuario = _TokenValidator.Validate(sToken, _StatelessAuthConfig, Session)
            End If
            If Usuario Is Nothing OrElse Usuario.Identity Is Nothing OrElse Not Usuario.Identity.IsAuthenticated Then Return False
            If Session IsNot Nothing Then Session.Login = Usuario.Identity.Name
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The password of the session's login: from EncryptedAccess when the session uses encrypted
    ''' access, else the one it logged in with; "" when there is none.
    ''' </summary>
    Private Function ClaveDeLaSesion(ByVal Session As BdpSocketSession) As String
        If Session Is Nothing OrElse String.IsNullOrEmpty(Session.Login) Then Return ""
        If Session.UseEncryptedAccess Then
            Dim sPassword As String = Nothing
            If Session.EncryptedAccess Is Nothing OrElse Not Session.EncryptedAccess.TryGetValue(Session.Login, sPassword) Then Return ""
            Return sPassword
        End If
        Return If(Session.Password, "")
    End Function

    ''' <summary>
    ''' Disposes the commands (their onDispose) and forgets the pending requests.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _Commands IsNot Nothing Then
            _Commands.Dispose()
            _Commands = Nothing
        End If
        SyncLock _Requests
            _Requests.Clear()
        End SyncLock
    End Sub

End Class
