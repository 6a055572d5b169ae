Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Forms
Imports CapaUtil
Imports CapaDatosProcesos
Imports BrabeRo.WebLink_Comandos_InOut
Imports Xunit

' The programs' starts that start services: the point of sale's start starts its terminal's socket
' server; the price server's start (its main form) starts its UDP server.
Public Class ArranquesTests

    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    <Fact>
    Public Sub ElArranqueDelPuntoDeVentaAbreElServidorDeSocketsDeSuTerminal()
        Dim Terminal = zClsAplicacion.TerminalPorDefecto
        Dim Puerto = ServiciosSocketTests.PuertoLibre()
        Dim Ta As New zTableAdapter()
        Dim n As Integer
        For Each Orden In {"DELETE FROM Config_WebService_Comandos WHERE Terminal = {0}", "DELETE FROM Config_WebService_Usuarios WHERE Terminal = {0}",
                           "DELETE FROM Config_WebService_Servidores WHERE Terminal = {0}", "DELETE FROM Config_WebLink WHERE Terminal = {0}",
                           "INSERT INTO Config_WebLink (Terminal, Activo, IP_ServidorMensajes) VALUES ({0}, 1, '')",
                           "INSERT INTO Config_WebService_Servidores (Terminal, LineaServidor, Activo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, UsarPassword, ClaveEncriptacion, Audiencia) VALUES ({0}, 1, 1, 3, '127.0.0.1', {1}, 0, 0, 1, '', '')",
                           "INSERT INTO Config_WebService_Usuarios (Terminal, LineaServidor, LineaUsuario, Login, Password) VALUES ({0}, 1, 1, 'tienda', 'secreta12')"}
            Assert.True(Ta.EjecutarNonQuery(n, String.Format(Orden, Terminal, Puerto)), Orden)
        Next

        ' The start (My.MyApplication) stops at its install-path check on this machine's folder; the test
        ' runs the step behind it, which connects and starts the terminal's services.
        Traducs.Traducs.Inicializar()
        zClsAplicacion.Rutas.Inicializar()
        Assert.Contains("T6300", zClsAplicacion.Rutas.ErroresInicializacion())
        ' Its connection check takes its setting's database (TpvNet), or its disconnection dialog waits for an answer.
        Assert.True(zClsAplicacion.ConexionActiva.ComprobarSiBaseDatosCompatible())
        Dim Arranque = GetType(MenuGeneralForm).Assembly.GetType("My.MyApplication", True)
        Dim Fallo = Arranque.GetMethod("Conectar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Activator.CreateInstance(Arranque), Nothing)
        Assert.Equal("", If(CStr(Fallo), ""))

        Using Cliente As New BdpSocketClient(New BdpSocketConfigClient With {.Ip = "127.0.0.1", .Port = Puerto, .TimeOutConectionMilliseconds = 90000})
            Assert.Equal("", Cliente.Open())
            Dim Respuesta = ServiciosSocketTests.Pedir(Of wsInputGetArticle, wsOutputGetArticle)(Cliente, New GetArticleCommand().sID, New wsInputGetArticle With {.ArtCode = 1})
            Assert.Equal("DEBE HACER LOGIN PARA EJECUTAR ESTE COMANDO.", Respuesta.ErrorMessage)
        End Using
    End Sub

    <Fact>
    Public Sub ElServidorDePreciosArrancadoComoProgramaContestaAUnLector()
        Dim Puerto As Integer
        Using Sonda As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Puerto = CType(Sonda.Client.LocalEndPoint, IPEndPoint).Port
        End Using
        ' Its configuration file in the working folder, as its Guardar button writes it, with one reader.
        Dim ds As New ServidorDePrecios.DsConfiguracion
        Dim Cab = ds.LectorPrecio_Config_Cabecera.AddLectorPrecio_Config_CabeceraRow(1, 2, "127.0.0.1", "", "usuario", "<password>", 0, Puerto, "€")
        ds.LectorPrecio_Config_Lineas.AddLectorPrecio_Config_LineasRow(1, 1, "127.0.0.1", 1, 1)
        ds.WriteXml(".\ConfigServidorPrecio.xml")
        Dim Ta As New zTableAdapter(ServidorDePrecios.ClsInicializacion.GenerarCadenaConexion(Cab).CadenaConexionBD())
        Dim n As Integer
        For Each Orden In {"DELETE FROM Tpv_Articulos WHERE Codigo = 4716", "INSERT INTO Tpv_Articulos (Codigo, Descripcion, PVP1, Es_Vendible) VALUES (4716, 'PERA LIMONERA', 1.95, 1)",
                           "DELETE FROM LectorPrecio_TipoPrecio WHERE Cod_Terminal = 1", "INSERT INTO LectorPrecio_TipoPrecio (Cod_Terminal, Tipo_Precio, Perfil_Plus) VALUES (1, 1, 0)"}
            Assert.True(Ta.EjecutarNonQuery(n, Orden), Orden)
        Next

        ' The program's main form as its start (My.MyApplication) creates it; its Load, which showing it raises,
        ' reads the file and starts the server. The Load is raised without a paint: under Mono the form's first
        ' paint at 1x1 throws in GDI+, which another program's My.Application handler (SvrWCF's) would show modally.
        Dim Arranque = GetType(ServidorDePrecios.FormConfiguracion).Assembly.GetType("ServidorDePrecios.My.MyApplication", True)
        Dim App = Activator.CreateInstance(Arranque)
        Arranque.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(App, Nothing)
        Dim Ventana = CType(Arranque.GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(App), ServidorDePrecios.FormConfiguracion)
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ventana, {EventArgs.Empty})
        Try
            Using Lector As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
                Lector.Client.ReceiveTimeout = 30000
                Dim Consulta = Encoding.UTF8.GetBytes("F4716")
                Lector.Send(Consulta, Consulta.Length, New IPEndPoint(IPAddress.Loopback, Puerto))
                Assert.Contains("PERA LIMONERA", Encoding.UTF8.GetString(Lector.Receive(New IPEndPoint(IPAddress.Any, 0))))
            End Using
        Finally
            ' Its tray menu's Finalizar stops the server and closes the window.
            CType(GetType(ServidorDePrecios.FormConfiguracion).GetProperty("FinalizarToolStripMenuItem", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Ventana), ToolStripMenuItem).PerformClick()
            IO.File.Delete(".\ConfigServidorPrecio.xml")
        End Try
    End Sub

End Class
