Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' 012's order handler (ComandaCommandHandler) on 008's order engine (OrderEntry): a handheld's
' command at an open table adds the article's line to the order.
Public Class HandysComandaTests

    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    <Fact>
    Public Sub UnPLUPulsadoEnElHandyAnyadeLaLineaDelArticuloALaComandaDeLaMesa()
        ' The point of sale's terminal as PuntoVentaTests sets it up (the engine keeps the first terminal's
        ' configuration and articles for the whole process), its orders cleared.
        Const Terminal As Integer = 8
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Dim TerminalAnterior As Decimal = zClsAplicacion.TerminalPorDefecto
        PuntoVentaTests.TerminalDeBarra()
        PuntoVentaTests.TerminalDeLaMaquina(TerminalAnterior)
        For Each s In {$"DELETE FROM Comandas_Cabecera WHERE Terminal = {Terminal}", $"DELETE FROM Comandas_Lineas WHERE Terminal = {Terminal}"}
            Assert.True(Ta.EjecutarNonQuery(n, s), s & ": " & Ta.ErrorDescripcion)
        Next

        Dim Mensajes As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of zMsgBox)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       Mensajes.Add(f.Controls.Find("lblAviso", True).Single().Text) : f.Close()
                                   Next
                               End Sub
            t.Start()
            Using Venta As New CapaDatosProcesos.OrderEntry(Terminal, Date.Today, 1, Nothing, 0D, Nothing)
                ' The waiter, the salon and table 12 opened on the engine; the handheld works on it.
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvEmpleado, Nothing, "9")
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvSalon, Nothing, "1")
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvMesa, Nothing, "12")
                Assert.Equal(12, Venta.TableNumber)
                Dim Handy As New Handys.TicketPrinter(Venta, Nothing)
                Dim Comanda As New Handys.ComandaCommandHandler(Handy)
                Handy.SetState(Comanda)

                Comanda.Process(Handys.CommandTransport.enumComandos.CmdComandaPulsarPLU, "2*5911")

                Dim Linea = DirectCast(Assert.Single(Venta.OrderLines.Select()), CapaDatos.DsComandas.Comandas_LineasRow)
                Assert.Equal({5911D, 2D, 2.4D}, {Linea.PLU, Linea.Unidades, Linea.Total_Linea})
                ' The answer: eleven flags (nothing awaited) and the order's total.
                Assert.Equal(11, Comanda.ResponseFlags.Length)
                Assert.Equal(zDecimales.bDecPrecioParaTotal(2.4D), Comanda.ResponseData(0))
            End Using
            t.Stop()
        End Using
        Assert.Empty(Mensajes)
    End Sub

End Class
