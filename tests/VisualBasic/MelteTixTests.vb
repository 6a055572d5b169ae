Imports System.Net
Imports System.Net.Sockets
Imports System.Threading.Tasks
Imports System.Windows.Forms
Imports Xunit

' MelteTix: the "your turn" screen shows the turn the point of sale sends it over WCF.
Public Class MelteTixTests

    Private Shared Function PuertoLibre() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    <Fact>
    Public Sub UnTurnoEnviadoSeMuestraEnLaPantalla()
        Dim puerto = PuertoLibre()
        Dim ds As New MelteTix.DsSegundaPantalla
        ds.SegundaPantallaCabecera.AddSegundaPantallaCabeceraRow(1, "127.0.0.1", puerto, 1, False, -1, -1, False, 0, 20, 1, 0, -1)
        ' The screen's thread as in the program: a Windows Forms one, whose context the service host
        ' takes when it opens (not the test runner's, whose threads earlier tests may hold).
        Dim Contexto = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Using pantalla As New MelteTix.FormSegundaPantalla
            Assert.Equal("", pantalla.Seleccionar(ds))
            Dim envio = Task.Run(Sub() Call New MelteTix.SuTurnoFactory("127.0.0.1", puerto).GetClient().SuTurno("042", ""))
            Dim limite = Date.Now.AddSeconds(120)
            While Not envio.IsCompleted AndAlso Date.Now < limite
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            Assert.True(envio.Wait(0))
            Assert.Equal("042", pantalla.Controls.Cast(Of Control)().First(Function(c) c.Name = "LabelSuTurno").Text)
            pantalla.Close()
        End Using
        Threading.SynchronizationContext.SetSynchronizationContext(Contexto)
    End Sub

    <Fact>
    Public Sub LosVideosInsertadosEnMedioDesplazanLosSiguientes()
        Dim ds As New MelteTix.DsSegundaPantalla
        Dim config As New MelteTix.ClsSegundaPantalla(ds)
        config.InsertarVideos({"a.mp4", "b.mp4"}, -1)
        config.InsertarVideos({"c.mp4"}, 2)
        Dim porOrden = ds.SegundaPantallaPresentacion.Select("", "Orden")
        Assert.Equal({"a.mp4", "c.mp4", "b.mp4"}, porOrden.Select(Function(r) CType(r, MelteTix.DsSegundaPantalla.SegundaPantallaPresentacionRow).Ruta).ToArray())
    End Sub

End Class
