' Exercises the broadcast WebSocket server end to end over loopback: a test picks a port, starts
' the server, and a ClientWebSocket sends JSON-serialized WS_EmitArgs messages. Enviar pairs each
' send with exactly one call to Recibir, so the first test relies on the server answering every
' message once and in order: a subscription confirmation, then the notification, then the reply to
' the unknown command. The second test holds the port with its own listener to check that a failed
' start comes back from ServiceStart as a returned message rather than an exception.
Imports System.Net
Imports System.Net.Sockets
Imports System.Net.WebSockets
Imports System.Text
Imports System.Threading
Imports Xunit
Imports QualaVik.ModuleWSShared

' QualaVik: the broadcast WebSocket server answers subscriptions and notifies subscribers.
Public Class QualaVikTests

    ''' <summary>
    ''' Binding to port 0 lets the OS choose a free port, and the listener is stopped before
    ''' returning, so the port is only likely to stay free until the server binds it.
    ''' </summary>
    Private Shared Function PuertoLibre() As Integer
        Dim Escucha As New TcpListener(IPAddress.Loopback, 0)
        Escucha.Start()
        Dim Puerto = CType(Escucha.LocalEndpoint, IPEndPoint).Port
        Escucha.Stop()
        Return Puerto
    End Function

    ''' <summary>
    ''' Serializes with Newtonsoft.Json, sends the bytes as one complete text frame and returns the
    ''' server's next frame; the send and the receive each wait at most 30 seconds under their own
    ''' token.
    ''' </summary>
    Private Shared Function Enviar(Cliente As ClientWebSocket, Mensaje As WS_EmitArgs) As String
        Dim Datos = Encoding.UTF8.GetBytes(Newtonsoft.Json.JsonConvert.SerializeObject(Mensaje))
        Using Tiempo As New CancellationTokenSource(30000)
            Cliente.SendAsync(New ArraySegment(Of Byte)(Datos), WebSocketMessageType.Text, True, Tiempo.Token).Wait()
            Return Recibir(Cliente)
        End Using
    End Function

    ''' <summary>
    ''' One ReceiveAsync into an 8192-byte buffer, decoding only Resultado.Count bytes, so at most
    ''' the first 8192 bytes of a reply are returned.
    ''' </summary>
    Private Shared Function Recibir(Cliente As ClientWebSocket) As String
        Dim Buffer(8191) As Byte
        Using Tiempo As New CancellationTokenSource(30000)
            Dim Resultado = Cliente.ReceiveAsync(New ArraySegment(Of Byte)(Buffer), Tiempo.Token).Result
            Return Encoding.UTF8.GetString(Buffer, 0, Resultado.Count)
        End Using
    End Function

    <Fact>
    Public Sub UnSuscriptorRecibeSuConfirmacionYLasNotificaciones()
        Dim Puerto = PuertoLibre()
        ' The empty first argument and the 10 are passed as given; an empty string back from
        ' ServiceStart is what the assert treats as a successful start.
        Dim Servidor As New QualaVik.RenverelWebSocketServer("", "127.0.0.1", Puerto, 10)
        Assert.Equal("", Servidor.ServiceStart())
        Try
            Using Cliente As New ClientWebSocket
                Assert.True(Cliente.ConnectAsync(New Uri($"ws://127.0.0.1:{Puerto}/"), CancellationToken.None).Wait(30000))

                Dim Confirmacion = Newtonsoft.Json.JsonConvert.DeserializeObject(Of WS_EmitArgs)(
                    Enviar(Cliente, New WS_EmitArgs(enumComandos.Suscribe, "MESA|12", "")))
                Assert.Equal(enumComandos.Suscribe, Confirmacion.Comando)
                Assert.Equal("MESA|12", Confirmacion.Parametros(0))
                ' After one subscription the server's dictionary maps the subscribed key to 1.
                Assert.Equal(1, Servidor.GetDicSuscripciones()("MESA|12"))

                ' The client is subscribed to the same key, so the notification it sends comes
                ' back to it, with the value in Valores(0).
                Dim Aviso = Newtonsoft.Json.JsonConvert.DeserializeObject(Of WS_EmitArgs)(
                    Enviar(Cliente, New WS_EmitArgs(enumComandos.Notificar, "MESA|12", "OCUPADA")))
                Assert.Equal("OCUPADA", Aviso.Valores(0))

                ' An unknown command is answered, not dropped.
                Dim Desconocido = Newtonsoft.Json.JsonConvert.DeserializeObject(Of WS_EmitArgs)(
                    Enviar(Cliente, New WS_EmitArgs(enumComandos.Desconocido, "X", "")))
                Assert.Equal("Comando_Desconocido", Desconocido.Valores(0))
            End Using
        Finally
            ' Stopping in Finally frees the port even when an assert fails.
            Servidor.ServiceStop()
        End Try
    End Sub

    <Fact>
    Public Sub UnPuertoOcupadoNoArrancaElServidor()
        ' A running listener on the port makes the server's bind fail, which ServiceStart reports
        ' through its returned message.
        Dim Ocupante As New TcpListener(IPAddress.Loopback, 0)
        Ocupante.Start()
        Try
            Dim Puerto = CType(Ocupante.LocalEndpoint, IPEndPoint).Port
            Dim Servidor As New QualaVik.RenverelWebSocketServer("", "127.0.0.1", Puerto, 10)
            Assert.StartsWith("ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS", Servidor.ServiceStart())
        Finally
            Ocupante.Stop()
        End Try
    End Sub

End Class
