Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' The programs' starts that start services: the price server's start (its main form) starts its UDP server.
Public Class ArranquesTests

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

        ' The program's main form as its start (My.MyApplication) creates it; its load reads the file and starts the server.
        Dim Arranque = GetType(ServidorDePrecios.FormConfiguracion).Assembly.GetType("ServidorDePrecios.My.MyApplication", True)
        Dim App = Activator.CreateInstance(Arranque)
        Arranque.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(App, Nothing)
        Dim Ventana = CType(Arranque.GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(App), ServidorDePrecios.FormConfiguracion)
        Ventana.Show()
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
