Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Claims
Imports Xunit

' VisorEntregaDatos: the bootstrapper authenticates each request from its bearer token.
Public Class VisorEntregaDatosTests

    ''' <summary>
    ''' Fake identity provider that records every token it receives and returns a principal named
    ''' after that token. The SyncLock is there because the host may serve requests on different
    ''' threads.
    ''' </summary>
    Private Class Identidades
        Implements VisorEntregaDatos.IIdentityProvider
        Public Recibidos As New List(Of String)
        Public Function GetUserIdentity(jwt As String) As ClaimsPrincipal Implements VisorEntregaDatos.IIdentityProvider.GetUserIdentity
            SyncLock Recibidos
                Recibidos.Add(jwt)
            End SyncLock
            Return New ClaimsPrincipal(New ClaimsIdentity({New Claim(ClaimTypes.Name, jwt)}, "jwt"))
        End Function
    End Class

    ''' <summary>
    ''' Fake rule checker that records token, client address, port and path for each call, and
    ''' rejects only the token "prohibido".
    ''' </summary>
    Private Class Reglas
        Implements VisorEntregaDatos.IPermissionChecker
        Public Vistos As New List(Of String)
        Public Function CheckAccesRule(token As String, ip As String, port As Integer, Uri As Uri) As Boolean Implements VisorEntregaDatos.IPermissionChecker.CheckAccesRule
            SyncLock Vistos
                Vistos.Add($"{token} {ip} {port} {Uri.AbsolutePath}")
            End SyncLock
            Return token <> "prohibido"
        End Function
    End Class

    ''' <summary>
    ''' Returns the HTTP status code even for error responses, by reading it from the WebException.
    ''' An exception that carries no response still propagates.
    ''' </summary>
    Private Shared Function Pedir(Url As String, Cabecera As String) As Integer
        Dim Peticion = CType(WebRequest.Create(Url), HttpWebRequest)
        Peticion.Timeout = 90000
        If Cabecera IsNot Nothing Then Peticion.Headers.Add("Authorization", Cabecera)
        Try
            Using Respuesta = CType(Peticion.GetResponse(), HttpWebResponse)
                Return CInt(Respuesta.StatusCode)
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            Return CInt(CType(ex.Response, HttpWebResponse).StatusCode)
        End Try
    End Function

    <Fact>
    Public Sub ElTokenPasaPorLasReglasAntesDeDarUsuario()
        ' Binding to port 0 lets the system pick a free port. The listener is stopped at once so
        ' the Nancy host can take that port.
        Dim Escucha As New TcpListener(IPAddress.Loopback, 0)
        Escucha.Start()
        Dim Puerto = CType(Escucha.LocalEndpoint, IPEndPoint).Port
        Escucha.Stop()

        Dim Config As New VisorEntregaDatos.ConfiguracionServidorSeguro With {.Puerto = Puerto}
        Dim Proveedor As New Identidades
        Dim Comprobador As New Reglas
        Dim Arranque As New VisorEntregaDatos.StatelessAuthBaseBootstraper(Config, Proveedor, Comprobador)
        Using Host As New Nancy.Hosting.Self.NancyHost(Arranque, New Uri($"http://127.0.0.1:{Puerto}/"))
            Host.Start()
            ' The status codes are ignored. The test judges only what the two fakes recorded from
            ' these three requests.
            Pedir($"http://127.0.0.1:{Puerto}/pedidos", "Bearer abc")
            Pedir($"http://127.0.0.1:{Puerto}/pedidos", "Bearer prohibido")
            ' A request with no Authorization header, which per the final assertions reaches
            ' neither fake.
            Pedir($"http://127.0.0.1:{Puerto}/pedidos", Nothing)
        End Using

        ' The checker sees the token, the client's address and the configured port.
        Assert.Equal({$"abc 127.0.0.1 {Puerto} /pedidos", $"prohibido 127.0.0.1 {Puerto} /pedidos"}, Comprobador.Vistos.OrderBy(Function(x) x).ToArray())
        ' Only the allowed token reaches the identity provider; no header reaches neither.
        Assert.Equal({"abc"}, Proveedor.Recibidos.ToArray())
    End Sub

End Class
