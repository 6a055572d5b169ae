Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' Handys's order handler (ComandaCommandHandler) on CapaDatosProcesos's order engine (OrderEntry): a handheld's
' command at an open table adds the article's line to the order, a code that names no article comes
' back to the handheld as a message, and Aceptar leaves the table with its order saved.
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
    Public Sub UnPLUPulsadoEnElHandyAnyadeLaLineaALaComandaDeLaMesaYAlAceptarLaMesaGuardaSuComanda()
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
                ' The waiter, the salon and table 23 opened on the engine; the handheld works on it.
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvEmpleado, Nothing, "9")
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvSalon, Nothing, "1")
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvMesa, Nothing, "23")
                Assert.Equal(23, Venta.TableNumber)
                Dim Handy As New Handys.TicketPrinter(Venta, Nothing)
                Dim Comanda As New Handys.ComandaCommandHandler(Handy)
                Handy.SetState(Comanda)

                Comanda.Process(Handys.CommandTransport.enumComandos.CmdComandaPulsarPLU, "2*5911")

                Dim Linea = DirectCast(Assert.Single(Venta.OrderLines.Select()), CapaDatos.DsComandas.Comandas_LineasRow)
                Assert.Equal({5911D, 2D, 2.4D}, {Linea.PLU, Linea.Unidades, Linea.Total_Linea})
                ' The answer: eleven flags (nothing awaited) and the order's total.
                Assert.Equal(11, Comanda.ResponseFlags.Length)
                Assert.Equal(zDecimales.bDecPrecioParaTotal(2.4D), Comanda.ResponseData(0))

                ' A code that names no article: the engine's refusal reaches the handheld, no box opens.
                Comanda.Process(Handys.CommandTransport.enumComandos.CmdComandaPulsarPLU, "5999")
                Assert.Equal({String.Format(Traducs.Traducs.Traduc(9123), 5999D)}, Comanda.Messages.ToArray())

                ' Aceptar: the table is left and its order kept.
                Comanda.Process(Handys.CommandTransport.enumComandos.CmdComandaAceptarCambioEstado, "")
                Assert.Equal(0, Venta.TableNumber)
            End Using
            t.Stop()
        End Using
        Assert.Empty(Mensajes)

        ' Table 23's order and its line, under the order's key, in the database.
        Dim Comanda23 As New DataTable
        Ta.FillRaw(Comanda23, "SELECT c.Total_Con_Propina, l.PLU, l.Unidades FROM Comandas_Cabecera c INNER JOIN Comandas_Lineas l ON l.Tipo = c.Tipo AND l.Salon_Barra = c.Salon_Barra " &
                              $"AND l.Numero_Referencia = c.Numero_Referencia AND l.Terminal = c.Terminal WHERE c.Terminal = {Terminal} AND c.Numero_Referencia = 23", True, True)
        Assert.Equal({2.4D, 5911D, 2D}, Comanda23.Rows.Cast(Of DataRow).Single().ItemArray.Select(Function(v) CDec(v)).ToArray())
    End Sub

End Class
