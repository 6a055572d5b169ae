Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit

' ServidorMensajes: a branch's client announces itself to the message server, which relays
' what each side writes to the other.
Public Class ServidorMensajesTests

    Private WithEvents Servidor As ServidorMensajes.ClsServidor
    Private WithEvents Cliente As ServidorMensajes.ClsClienteMensajes
    Private ReadOnly Conectados As New Concurrent.ConcurrentQueue(Of String)
    Private ReadOnly EnServidor As New Concurrent.ConcurrentQueue(Of String)
    Private ReadOnly EnCliente As New Concurrent.ConcurrentQueue(Of String)

    Private Sub Servidor_NuevaConexion(strIDTerminal As String, ByRef IdNuevaConexion As Integer) Handles Servidor.NuevaConexion
        Conectados.Enqueue(strIDTerminal)
        IdNuevaConexion = 7
    End Sub

    Private Sub Servidor_DatosRecibidos(IDTerminal As Integer, mensaje As String) Handles Servidor.DatosRecibidos
        EnServidor.Enqueue(IDTerminal & ":" & mensaje)
    End Sub

    Private Sub Cliente_DatosRecibidos(datos As String) Handles Cliente.DatosRecibidos
        EnCliente.Enqueue(datos.TrimEnd(ChrW(0)))
    End Sub

    Private Shared Function Esperar(cola As Concurrent.ConcurrentQueue(Of String)) As String
        Dim valor As String = Nothing
        Dim limite = Date.Now.AddSeconds(30)
        While Not cola.TryDequeue(valor) AndAlso Date.Now < limite
            Thread.Sleep(20)
        End While
        Return valor
    End Function

    <Fact>
    Public Sub UnMensajeViajaDelClienteAlServidorYDeVuelta()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim puerto = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()

        ' The client's configuration file: branch id, server IP and port.
        Dim config As New ServidorMensajes.ClsConfiguracionSM(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente)
        Assert.True(config.GuardarConfiguracion("Tienda1", "127.0.0.1", puerto.ToString))
        Try
            Dim leida = ServidorMensajes.ClsConfiguracionSM.ObtenerConfiguracionExistente(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente)

            Servidor = New ServidorMensajes.ClsServidor
            Servidor.Escuchar(New IPEndPoint(IPAddress.Loopback, puerto))
            Cliente = New ServidorMensajes.ClsClienteMensajes(leida)
            Assert.Equal("", Cliente.Conectar())
            Assert.Equal("Tienda1", Esperar(Conectados))

            Cliente.EnviarMensaje("falta cambio en caja 2")
            Assert.Equal("7:falta cambio en caja 2", Esperar(EnServidor))

            Assert.True(Servidor.EnviarDatos(7, "voy enseguida"))
            Assert.Equal("voy enseguida", Esperar(EnCliente))
        Finally
            If Cliente IsNot Nothing Then Cliente.cerrarConexion()
            If Servidor IsNot Nothing Then Servidor.Cerrar()
            config.BorrarConfiguracion()
        End Try
    End Sub

End Class
