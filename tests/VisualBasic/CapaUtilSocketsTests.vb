Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Principal
Imports System.Threading
Imports Xunit
Imports CapaUtil
Imports BrabeRo.WebLink_Comandos_InOut

' CapaUtil's socket server and client: the login gate, the dispatch by sID and the session's checks.
' The program's commands are CapaDatosProcesos's; these tests bring small ones of their own.
Public Class CapaUtilSocketsTests

    ''' <summary>
    ''' Eco serves as both input and output; ErrorMessage is where the server puts a rejection or a
    ''' failure.
    ''' </summary>
    Public Class Eco
        Public Property Texto As String
        Public Property ErrorMessage As String
    End Class

    ''' <summary>
    ''' The command is found by its sID, ECO, which is the name the client sends and the name the
    ''' access list grants.
    ''' </summary>
    Private Class ComandoEco
        Inherits BdpSocketCommand(Of Eco, Eco)
        Public Overrides ReadOnly Property sID As String
            Get
                Return "ECO"
            End Get
        End Property
        Public Overrides Sub EjecutarProceso(Vin As Eco, Vo As Eco, Session As IBdpSocketSessionInfo)
            ' The reply is the text in upper case plus the session's login: "hola" with login caja
            ' gives "HOLA caja". When Texto is Nothing, ToUpper throws, and the last test relies
            ' on that.
            Vo.Texto = Vin.Texto.ToUpper & " " & Session.Login
        End Sub
        ''' <summary>
        ''' The output built here carries the error text, which the tests then read from
        ''' ErrorMessage.
        ''' </summary>
        Public Overrides Function CrearObjetoSalida(sError As String) As Eco
            Return New Eco With {.ErrorMessage = sError}
        End Function
        Public Overrides Sub onDispose()
        End Sub
    End Class

    ''' <summary>
    ''' This is the asynchronous counterpart of ECO under the sID ECOA; the short delay makes the
    ''' command really await before it writes its output.
    ''' </summary>
    Private Class ComandoEcoAsincrono
        Inherits BdpAsyncSocketCommand(Of Eco, Eco)
        Public Overrides ReadOnly Property sID As String
            Get
                Return "ECOA"
            End Get
        End Property
        ''' <summary>
        ''' The session's login is read after the await, so it is the login that was in place when
        ''' the command ran.
        ''' </summary>
        Public Overrides Async Function EjecutarProcesoAsync(Vin As Eco, Vo As Eco, Session As IBdpSocketSessionInfo) As Tasks.Task
            Await Tasks.Task.Delay(10)
            Vo.Texto = Vin.Texto.ToUpper & " " & Session.Login
        End Function
        Public Overrides Function CrearObjetoSalida(sError As String) As Eco
            Return New Eco With {.ErrorMessage = sError}
        End Function
        Public Overrides Sub onDispose()
        End Sub
    End Class

    Private Class LoginDePrueba
        Inherits BdpSocketCommandLogin(Of wsInputLogin, wsOutputLogin)
        Public Overrides ReadOnly Property sID As String
            Get
                Return "LOGIN"
            End Get
        End Property
        Public Overrides Sub EjecutarProceso(Vin As wsInputLogin, Vo As wsOutputLogin, session As BdpSocketSession)
            ' Only caja with secreta1 is accepted. Any other pair leaves the session's login empty
            ' and returns an error.
            If Vin.Login = "caja" AndAlso Vin.Password = "secreta1" Then
                ' The stored login and password are what later commands see through the session,
                ' and the encrypted test uses the same pair as its key.
                session.Login = Vin.Login
                session.Password = Vin.Password
            Else
                Vo.ErrorMessage = "USUARIO O CLAVE INCORRECTOS"
            End If
        End Sub
        Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputLogin
            Return New wsOutputLogin With {.ErrorMessage = sError}
        End Function
    End Class

    Private Class ValidadorDePrueba
        Implements IJWTValidator
        Public Function Validate(token As String, statelessAuthSetting As IStatelessAuthConfig) As IPrincipal Implements IJWTValidator.Validate
            ' Only the token "bueno" yields a principal, named ana@tienda; any other token gives
            ' Nothing.
            Return If(token = "bueno", New GenericPrincipal(New GenericIdentity("ana@tienda"), {}), Nothing)
        End Function
        Public Function Validate(token As String, statelessAuthSetting As IStatelessAuthConfig, session As BdpSocketSession) As IPrincipal Implements IJWTValidator.Validate
            ' The overload that takes a session ignores it and delegates to the plain check.
            Return Validate(token, statelessAuthSetting)
        End Function
    End Class

    Private Shared Function PuertoLibre() As Integer
        ' Binding to port 0 lets the system pick a free port; stopping the listener releases it
        ' for the server to take.
        Dim Escucha As New TcpListener(IPAddress.Loopback, 0)
        Escucha.Start()
        Dim Puerto = CType(Escucha.LocalEndpoint, IPEndPoint).Port
        Escucha.Stop()
        Return Puerto
    End Function

    ' A server that asks for a login, with "caja" allowed to run ECO, and a client connected to it.
    Private Shared Sub Conectar(ByRef Servidor As RenverelSocketServer, ByRef Cliente As BdpSocketClient)
        Dim Puerto = PuertoLibre()
        ' ForzarLogin makes the server refuse commands until the login command has succeeded on
        ' the session.
        Dim Config As New RenverelSocketConfigServer With {.IpAddress = IPAddress.Loopback, .Puerto = Puerto, .EsConexionSSL = False, .ForzarLogin = True}
        ' The access list grants ECO to caja with password secreta1.
        Config.AccessList.Add(New RenverelSocketSessionAccessItem("ECO", "caja", "secreta1"))
        Servidor = New RenverelSocketServer(Config, New LoginDePrueba, False)
        Servidor.AddCommand(New ComandoEco)
        ' ServiceStart and Open return an empty string on success, so any other text fails the
        ' test and shows the reason.
        Assert.Equal("", Servidor.ServiceStart())
        Cliente = New BdpSocketClient(New BdpSocketConfigClient With {.Ip = "127.0.0.1", .Port = Puerto, .TimeOutConectionMilliseconds = 90000})
        Assert.Equal("", Cliente.Open())
    End Sub

    ''' <summary>
    ''' The request is asynchronous, so Pedir blocks on an event that either finished handler sets,
    ''' and returns the output data.
    ''' </summary>
    Private Shared Function Pedir(Of TIn, TOut)(Cliente As BdpSocketClient, sCommand As String, Datos As TIn) As TOut
        Dim Peticion As New RenverelSocketRequest(Of TIn, TOut)
        Dim Fin As New ManualResetEventSlim
        Dim sError As String = Nothing
        AddHandler Peticion.FinishedOK, Sub() Fin.Set()
        AddHandler Peticion.FinishedWithError, Sub(e)
                                                   ' The error is captured before the event is set, so
                                                   ' it is visible once Wait returns.
                                                   sError = e
                                                   Fin.Set()
                                               End Sub
        Peticion.SetTransactionData(sCommand, Datos)
        ' The transaction data is set and the transaction begun before the request is sent.
        Peticion.BeginTransaction()
        Cliente.SendRequest(Peticion)
        ' The wait gives up after 90 seconds, and the failure message names the command.
        Assert.True(Fin.Wait(90000), "sin respuesta a " & sCommand)
        ' FinishedWithError covers failures of the request itself; rejections by the command
        ' arrive instead in the output's ErrorMessage.
        Assert.Null(sError)
        Return Peticion.OutputData
    End Function

    <Fact>
    Public Sub SinLoginElServidorRechazaLosComandos()
        Dim Servidor As RenverelSocketServer = Nothing, Cliente As BdpSocketClient = Nothing
        Conectar(Servidor, Cliente)
        Try
            Dim Respuesta = Pedir(Of Eco, Eco)(Cliente, "ECO", New Eco With {.Texto = "hola"})
            Assert.Equal("DEBE HACER LOGIN PARA EJECUTAR ESTE COMANDO.", Respuesta.ErrorMessage)
            ' Texto is empty because the command never ran.
            Assert.Null(Respuesta.Texto)

            Dim Login = Pedir(Of wsInputLogin, wsOutputLogin)(Cliente, "LOGIN", New wsInputLogin With {.Login = "caja", .Password = "otra"})
            Assert.Equal("USUARIO O CLAVE INCORRECTOS", Login.ErrorMessage)
            ' The failed login set no login on the session, so ECO is still refused.
            Respuesta = Pedir(Of Eco, Eco)(Cliente, "ECO", New Eco With {.Texto = "hola"})
            Assert.Equal("DEBE HACER LOGIN PARA EJECUTAR ESTE COMANDO.", Respuesta.ErrorMessage)
        Finally
            Cliente.Dispose()
            Servidor.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TrasElLoginElServidorRespondeElComando()
        Dim Servidor As RenverelSocketServer = Nothing, Cliente As BdpSocketClient = Nothing
        Conectar(Servidor, Cliente)
        Try
            Dim Login = Pedir(Of wsInputLogin, wsOutputLogin)(Cliente, "LOGIN", New wsInputLogin With {.Login = "caja", .Password = "secreta1"})
            ' A successful login leaves ErrorMessage as an empty string, not Nothing.
            Assert.Equal("", Login.ErrorMessage)
            Dim Respuesta = Pedir(Of Eco, Eco)(Cliente, "ECO", New Eco With {.Texto = "hola"})
            Assert.Equal("", Respuesta.ErrorMessage)
            Assert.Equal("HOLA caja", Respuesta.Texto)
        Finally
            Cliente.Dispose()
            Servidor.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LaListaDeAccesoYLaClaveDelLoginGobiernanLosComandosEncriptados()
        Dim Procesador As New BdpSocketTransactionProcessor
        Procesador.SetCommandLogin(New LoginDePrueba)
        ' An encrypted command's payload is encrypted with the session's password and login, as
        ' the client side does below.
        Procesador.AddCommand(New ComandoEcoAsincrono With {.IsEncrypted = True})
        Dim Sesion As New BdpSocketSession("127.0.0.1", 1, "127.0.0.1") With {.Login = "", .Password = "", .PasswordNeeded = True,
            .AccessList = New List(Of RenverelSocketSessionAccessItem) From {New RenverelSocketSessionAccessItem("ECO", "caja", "secreta1")}}
        ' The login runs through the same message path and sets caja and secreta1 on the session.
        Assert.StartsWith("O LOGIN 1 ", Procesador.onMessageReceived("I LOGIN 1 " & BdpSocketTransactionProcessor.Serialize(New wsInputLogin With {.Login = "caja", .Password = "secreta1"}), Sesion))
        Dim Datos = RenverelSocketAESencryption.EncryptStringToBase64string(BdpSocketTransactionProcessor.Serialize(New Eco With {.Texto = "hola"}), "secreta1", "caja")

        ' The session's access list grants ECO, but this command's sID is ECOA, so it is refused.
        Dim Rechazo = Procesador.onMessageReceived("I ECOA 2 " & Datos, Sesion)
        ' The refusal's payload is deserialized as it stands, without decrypting.
        Assert.Equal("NO TIENE ACCESO A ESTE COMANDO.", BdpSocketTransactionProcessor.Deserialize(Of Eco)(Rechazo.Substring("O ECOA 2 ".Length)).ErrorMessage)

        ' A "*" entry for caja grants every command, so ECOA now runs.
        Sesion.AccessList.Add(New RenverelSocketSessionAccessItem("*", "caja", "secreta1"))
        Dim Respuesta = Procesador.onMessageReceived("I ECOA 3 " & Datos, Sesion)
        Assert.StartsWith("O ECOA 3 ", Respuesta)
        ' The reply is encrypted with the same password and login, and the transaction number 3 is
        ' echoed back.
        Dim Salida = RenverelSocketAESencryption.DecryptStringFromBase64string(Respuesta.Substring("O ECOA 3 ".Length), "secreta1", "caja")
        Assert.Equal("HOLA caja", BdpSocketTransactionProcessor.Deserialize(Of Eco)(Salida).Texto)
    End Sub

    <Fact>
    Public Sub UnComandoConJWTSoloCorreConUnTokenValidoYTomaSuLogin()
        ' The validator is passed to the processor, and no login command is registered here.
        Dim Procesador As New BdpSocketTransactionProcessor(New ValidadorDePrueba, Nothing)
        Procesador.AddCommand(New ComandoEco With {.NeedJwtAuthentication = True})
        ' The login is empty and the access list has no entries, yet the command still runs with a
        ' valid token.
        Dim Sesion As New BdpSocketSession("127.0.0.1", 1, "127.0.0.1") With {.Login = "", .Password = "", .PasswordNeeded = True,
            .AccessList = New List(Of RenverelSocketSessionAccessItem)}
        Dim Datos = BdpSocketTransactionProcessor.Serialize(New Eco With {.Texto = "hola"})

        ' The token goes between the transaction number and the payload; "malo" fails validation.
        Dim Rechazo = Procesador.onMessageReceived("I ECO 1 malo " & Datos, Sesion)
        Assert.Equal("TOKEN NO VÁLIDO PARA EJECUTAR ESTE COMANDO.", BdpSocketTransactionProcessor.Deserialize(Of Eco)(Rechazo.Substring("O ECO 1 ".Length)).ErrorMessage)
        Dim Respuesta = Procesador.onMessageReceived("I ECO 2 bueno " & Datos, Sesion)
        ' The command sees ana@tienda as its login, the name of the principal the token produced.
        Assert.Equal("HOLA ana@tienda", BdpSocketTransactionProcessor.Deserialize(Of Eco)(Respuesta.Substring("O ECO 2 ".Length)).Texto)
    End Sub

    <Fact>
    Public Sub UnComandoQueFallaRespondeConSuError()
        Dim Procesador As New BdpSocketTransactionProcessor
        Procesador.AddCommand(New ComandoEco)
        ' With no text the command throws; the reply still carries the error.
        Dim Respuesta = Procesador.onMessageReceived("I ECO 1 " & BdpSocketTransactionProcessor.Serialize(New Eco), Nothing)
        Assert.NotEmpty(BdpSocketTransactionProcessor.Deserialize(Of Eco)(Respuesta.Substring("O ECO 1 ".Length)).ErrorMessage)
    End Sub

End Class
