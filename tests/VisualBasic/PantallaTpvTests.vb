Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' The point of sale's TPV screen (App.Sales NetworkStateForm), opened from the main menu: a sale taken
' with its PLUs, its calculator and its key bar.
Public Class PantallaTpvTests
    Implements IDisposable

    ' The default terminal as the test found it, given back at its end (TerminalDeBarra makes it the sale's).
    Private ReadOnly TerminalAnterior As Decimal = zClsAplicacion.TerminalPorDefecto

    Public Sub Dispose() Implements IDisposable.Dispose
        PuntoVentaTests.TerminalDeLaMaquina(TerminalAnterior)
    End Sub

    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    Private Shared Function Hijos(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(h) {h}.Concat(Hijos(h)))
    End Function

    ''' <summary>
    ''' Whether a control lies within what each of its containers shows, up to its window.
    ''' </summary>
    Private Shared Function Dentro(c As Control, Optional Contenedor As Control = Nothing) As Boolean
        Contenedor = If(Contenedor, c).Parent
        Return Contenedor Is Nothing OrElse Contenedor.RectangleToScreen(Contenedor.ClientRectangle).Contains(c.RectangleToScreen(c.ClientRectangle)) AndAlso Dentro(c, Contenedor)
    End Function

    ''' <summary>
    ''' A tap on a key or a PLU (they act on the press).
    ''' </summary>
    Private Shared Sub Pulsar(c As Control)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    <Fact>
    Public Sub LaOpcionTpvVendeDosPlusRechazaUnCodigoQueNoExisteYCobraEnEfectivoConCambio()
        PuntoVentaTests.TerminalDeBarra()
        Dim Mensajes As New List(Of String)
        Dim Lineas As String() = Nothing
        Dim Total, Cambio As Decimal
        Dim Abierto As Decimal() = Nothing, Colores As Integer() = Nothing, Fuera As String() = Nothing
        Dim Abierta As Boolean
        Dim Fallo As Exception = Nothing
        Using Menu = CType(Activator.CreateInstance(GetType(MenuGeneralForm).Assembly.GetType("MainMenuForm", True)), MenuGeneralForm)
            Menu.Show()
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of zMsgBox)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                           Mensajes.Add(f.Controls.Find("lblAviso", True).Single().Text) : f.Close()
                                       Next
                                       Dim Pantalla = Application.OpenForms.OfType(Of NetworkStateForm)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                       If Pantalla Is Nothing OrElse Abierta Then Return
                                       Abierta = True
                                       ' Driven once the screen's window runs (a dialog closed while it is being shown is lost under Mono).
                                       Pantalla.BeginInvoke(New MethodInvoker(
                                       Sub()
                                           Try
                                               Dim Calculadora = CType(Pantalla.Controls.Find("_calculator", True).Single(), zCalculadora)
                                               Dim Tecla = Sub(Funcion As ModTiposTpv.FuncionesTpv) Pulsar(Hijos(Pantalla.Controls.Find("_tpvButtonBar", True).Single()).OfType(Of zLaTecla)().First(Function(k) k.Funcion = Funcion))
                                               Dim PLU = Sub(Codigo As String) Pulsar(Hijos(Pantalla.Controls.Find("_pluContainer", True).Single()).OfType(Of zPLU)().First(Function(p) p.Codigo = Codigo))
                                               Dim Totales = CType(Pantalla.Controls.Find("_documentTotal", True).Single(), zTotalDocumentoTpv)
                                               Dim Cortado = Hijos(Pantalla.Controls.Find("_pluContainer", True).Single()).OfType(Of zPLU)().First(Function(p) p.Codigo = "5911")
                                               Abierto = {Totales.Total, Totales.Entregado, Totales.Cambio}
                                               Colores = {Cortado.ColorFondo.ToArgb(), Cortado.ColorLetra.ToArgb()}
                                               ' The waiter, then two coffees (units typed) and a sandwich.
                                               Calculadora.Pulsar9() : Tecla(ModTiposTpv.FuncionesTpv.TpvEmpleado)
                                               Calculadora.Pulsar2() : PLU("5911")
                                               PLU("5912")
                                               Lineas = Pantalla.Controls.Find("_lineLabel", True).Single().Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                                               Total = Totales.Total
                                               ' A code that names no article, typed and sent with the PLU key.
                                               Calculadora.AnyadirLabCal("5999") : Tecla(ModTiposTpv.FuncionesTpv.TpvPLU)
                                               ' 10 handed over in cash.
                                               Calculadora.Pulsar1() : Calculadora.Pulsar0() : Tecla(ModTiposTpv.FuncionesTpv.TpvImporteEntregado)
                                               Cambio = Totales.Cambio
                                               Fuera = {"LblDocTotal", "LblDocEntregado", "LblDocCambio"}.Where(Function(n) Not Dentro(Totales.Controls.Find(n, True).Single())).ToArray()
                                           Catch ex As Exception
                                               Fallo = ex
                                           Finally
                                               Pantalla.Close()
                                           End Try
                                       End Sub))
                                   End Sub
                t.Start()
                GetType(CapaRecursos.BotonGris).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(
                    Hijos(Menu).OfType(Of CapaRecursos.BotonGris)().First(Function(b) b.Text = "TPV"), {New KeyEventArgs(Keys.Enter)})
            End Using
        End Using

        Assert.Null(Fallo)
        ' Before the first line the total, handed over and change are zero; the coffee's PLU is in its
        ' profile's colours (green, white caption); after the sale the figures lie within the screen.
        Assert.Equal({0D, 0D, 0D}, Abierto)
        Assert.Equal({Drawing.Color.FromArgb(0, 170, 0).ToArgb(), Drawing.Color.White.ToArgb()}, Colores)
        Assert.Empty(Fuera)
        Assert.Equal({"2 x CORTADO  2,40", "1 x BOCADILLO  4,35"}.Select(Function(l) l.Replace(",", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)), Lineas)
        Assert.Equal(6.75D, Total)
        Assert.Equal({String.Format(Traducs.Traducs.Traduc(9123), 5999D)}, Mensajes.ToArray())
        Assert.Equal(3.25D, Cambio)
        ' The ticket and its cash payment with the change, in the database.
        Dim Pago As New DataTable
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Ta.FillRaw(Pago, "SELECT Importe_Pago, Entregado, Cambio FROM Documentos_Pagos WHERE Serie = 'TK8' AND Forma_Pago = 1", True, True)
        Assert.Equal({6.75D, 10D, 3.25D}, Pago.Rows.Cast(Of DataRow).Single().ItemArray.Select(Function(v) CDec(v)).ToArray())
    End Sub

End Class
