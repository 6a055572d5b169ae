Imports CapaDatos
Imports System.Windows.Forms
Imports TPVVending
Imports Xunit

' TPVVending: the self-service vending screen's order.
Public Class TPVVendingTests

    ' The order keeps a table adapter on the active connection, which the program's start
    ' (RuntimeState.Iniciar, through zClsAplicacion.InicializarConexion) sets: here the SQL stand-in's.
    Public Sub New()
        Dim ds As New CapaUtil.DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New CapaUtil.zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(CapaUtil.zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    Private Shared Function Articulo(ByVal Tabla As DsArticulosTPVVending.VistaVendingArticulosPerfilDataTable, ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal) As DsArticulosTPVVending.VistaVendingArticulosPerfilRow
        Dim Fila As DsArticulosTPVVending.VistaVendingArticulosPerfilRow = Tabla.NewVistaVendingArticulosPerfilRow()
        Fila.Cod_Articulo = Codigo
        Fila.Descripcion = Descripcion
        Fila("PVP1") = PVP1
        Fila("PVP2") = PVP2
        Tabla.Rows.Add(Fila)
        Return Fila
    End Function

    <Fact>
    Public Sub UnPedidoConUnPackYUnSuplementoSeTotalizaYSePagaConTarjetaEnLaPasarelaDelTerminal()
        Dim Pantalla As New DsComandas
        Dim Pedido As New PrepaidCardSaleProcessor(New VendingTerminal(1), Pantalla)
        Dim Mensaje As String = ""
        Pedido.InicializarVariables(CapaUtil.ModTiposTpv.TiposComanda.Venta, 0, 0, 1, Date.Today, 0, True, Mensaje)

        Dim Perfil As New DsArticulosTPVVending.VistaVendingArticulosPerfilDataTable
        ' Price type 2 of the mode: the articles' PVP2.
        Dim Pack As DsComandas.Comandas_LineasRow = Pedido.AddArticleLine(Articulo(Perfil, 500, "MENU", 9D, 8.5D), 2)
        Pack.Tipo_Desglose = CapaUtil.ModTiposTpv.TiposDesgloseComandas.Pack
        Pedido.AddArticleLine(Articulo(Perfil, 7, "AGUA", 1.5D, 1.2D), 2)

        ' The pack's supplement (a larger drink) counts in the pack's line.
        Dim Suplemento As DsComandas.Comandas_SuplementosRow = Pantalla.Comandas_Suplementos.NewComandas_SuplementosRow()
        Suplemento.Linea_Comandas = Pack.Linea
        Suplemento.Linea = 1
        Suplemento.Unidades = 1
        Suplemento.Precio = 0.75D
        Suplemento.Precio_Sin_Invita = 0.75D
        Suplemento.Puntos_Regalo = 0
        Pedido.Escribir_Tabla(Suplemento)
        Pedido.GrabarLinea()

        Assert.Equal(9.25D, Pack.Total_Linea)
        Assert.Equal(10.45D, Pedido.Cabecera.Total_Con_Propina)
        Assert.Equal(New List(Of CapaUtil.IModificadorLinea.enumBotonesOpciones) From {CapaUtil.IModificadorLinea.enumBotonesOpciones.UnidadesIncrementar, CapaUtil.IModificadorLinea.enumBotonesOpciones.UnidadesDecrementar, CapaUtil.IModificadorLinea.enumBotonesOpciones.Anular, CapaUtil.IModificadorLinea.enumBotonesOpciones.Edicion},
                     Pedido.ConfigurarVisibilidad(Pack))

        ' Paid by card through the terminal's gateway line (type 28: the card reader's payment app,
        ' its stand-in at the line's address); an order emptied to 0 is refused there.
        Using App As New GlobalPaymentsAppStandIn.GlobalPaymentsApp(PuertoLibre())
            Dim Ta As New CapaUtil.zTableAdapter
            Dim n As Integer
            Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Config_VisaPayLink_HTTP_Lineas WHERE Terminal = 24"))
            Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Config_VisaPaylink WHERE Terminal = 24"))
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Config_VisaPaylink (Terminal) VALUES (24)"))
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Config_VisaPayLink_HTTP_Lineas (Terminal, Linea, Tipo, Servidor, Descripcion, Activo, ReciboClienteTipoImp, ReciboEstablecimientoTipoImp) " &
                                               $"VALUES (24, 1, 28, '{App.Server}', 'DATAFONO', 1, 0, 0)"))
            Dim Pagos As New VendingPaymentEvents(24)
            Dim Pago As z.ActionResult = Pagos.Establecer_FormasPago2("T24-1", Pedido.Cabecera.Total_Con_Propina)
            Assert.Equal(z.ActionStatus.Ok, Pago.Status)
            Assert.NotEmpty(Pago.Result)

            ' Removing the pack takes its supplement with it; an empty order pays nothing.
            Pedido.BorrarLinea(Pack)
            Assert.Equal(1.2D, Pedido.Cabecera.Total_Con_Propina)
            Assert.Empty(Pantalla.Comandas_Suplementos.Select())
            Pedido.DecrementarUnidades(Pantalla.Comandas_Lineas.Select()(0))
            Assert.Equal(0D, Pedido.Cabecera.Total_Con_Propina)
            Assert.Equal(z.ActionStatus.Cancel, Pagos.Establecer_FormasPago2("T24-2", Pedido.Cabecera.Total_Con_Propina).Status)
        End Using
    End Sub

    <Fact>
    Public Sub UnPackQueAplicaElPrecioSinTipoDePrecioListaSuArticuloSinPrecio()
        ' A terminal and a pack with no price type (0): no price column to read.
        Dim Terminal As New VendingTerminal(6)
        Dim Config = New DsConfig_Vending.Config_VendingDataTable().NewConfig_VendingRow()
        Config.Tipo_Precio = 0
        Config.Articulos_Con_Borde = False
        Config.Color_Letra_Articulos_SubTitulos_Packs = 0
        Dim Privado = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(VendingTerminal).GetField("ConfigVending", Privado).SetValue(Terminal, Config)
        Dim Perfil As New VendingProfileLoader(6, Nothing, 0)
        Articulo(CType(GetType(VendingProfileLoader).GetField("articlesData", Privado).GetValue(Perfil), DsArticulosTPVVending).VistaVendingArticulosPerfil, 7, "AGUA", 1.5D, 1.2D)
        GetType(VendingTerminal).GetProperty("perfil", Privado).SetValue(Terminal, Perfil)
        ' Price mode 2, and its one line (a single article, not a department) applies the price.
        Dim Pack As New CapaDatosProcesos.BreakdownRules(True)
        Pack.Cabecera = New DsDefinicionPacks.DefinicionPacksDataTable().NewDefinicionPacksRow()
        Pack.Cabecera.PrecioFijo_SumasPrecio = 2
        Pack.Cabecera.Tipo_Precio = 0
        Dim Lineas As New DsDefinicionPacks.DefinicionPacks_LineasDataTable
        Dim Linea = Lineas.NewDefinicionPacks_LineasRow()
        Linea.Codigo = 500
        Linea.Linea = 1
        Linea("Indice_Grupo") = 1
        Linea.Codigo_Articulo = 7
        Linea.Aplicar_Precio = True
        Lineas.Rows.Add(Linea)
        Dim Modificador As New PackLineModifier
        GetType(PackLineAdapter).GetField("TpvRuntime", Privado).SetValue(Modificador, Terminal)
        GetType(PackLineAdapter).GetField("Pack", Privado).SetValue(Modificador, Pack)
        GetType(PackLineAdapter).GetField("PlatosPack_Lineas", Privado).SetValue(Modificador, Lineas)

        Dim Plu = Modificador.BuildPluVisualizationGroups(1)(0).Single()
        Assert.Equal("AGUA", Plu.Descripcion)
        Assert.True(String.IsNullOrEmpty(Plu.Precio))
    End Sub

    <Fact>
    Public Sub LaPantallaDePedidoListaLosArticulosDelPerfilTotalizaUnPedidoDeAmbosYLoGuardaPagadoConTarjeta()
        Dim Ta As New CapaUtil.zTableAdapter
        Dim n As Integer
        ' Terminal 6: its vending set-up on profile 6 at price 1, its sales series with a ticket and a
        ' receipt printer, and two articles of department 25 placed on the profile (a one-digit terminal: under Mono
        ' the client refuses a two-digit one read from Config_Vending, 25.0000, for Documentos_Pagos' decimal(5,0)).
        TerminalVending(6)
        For Each Orden In {"DELETE FROM Tpv_Articulos WHERE Cod_Depto_Venta = 25", "DELETE FROM Tpv_ArticulosPerfil WHERE Perfil = 6"}
            Assert.True(Ta.EjecutarNonQuery(n, Orden), Ta.ErrorDescripcion)
        Next
        BackOfficeTests.Registro(New DsDepartamentos.DepartamentosDataTable, 25)
        For Each Orden In {"UPDATE Departamentos SET Descripcion = 'BEBIDAS' WHERE Codigo = 25",
                         "INSERT INTO Tpv_Articulos (Codigo, Descripcion, Cod_Depto_Venta, PVP1) VALUES (2501, 'AGUA', 25, 1.5)",
                         "INSERT INTO Tpv_Articulos (Codigo, Descripcion, Cod_Depto_Venta, PVP1) VALUES (2502, 'CAFE', 25, 1.2)",
                         "INSERT INTO Tpv_ArticulosPerfil (Perfil, Cod_Articulo, Posicion_Pantalla, Descripcion, Cod_Depto_Venta, PVP1) VALUES (6, 2501, 1, 'AGUA', 25, 1.5)",
                         "INSERT INTO Tpv_ArticulosPerfil (Perfil, Cod_Articulo, Posicion_Pantalla, Descripcion, Cod_Depto_Venta, PVP1) VALUES (6, 2502, 2, 'CAFE', 25, 1.2)"}
            Assert.True(Ta.EjecutarNonQuery(n, Orden), Ta.ErrorDescripcion)
        Next
        ' It closes documents by card only (payment method 2), through its gateway line: the card reader's
        ' payment app, its stand-in.
        Dim App As New GlobalPaymentsAppStandIn.GlobalPaymentsApp(PuertoLibre())
        For Each Orden In {"UPDATE Config_Vending SET CerrarDoc_ConTarjeta = 1, FormaPago_Tarjeta = 2 WHERE Terminal = 6",
                         "DELETE FROM Config_VisaPaylink WHERE Terminal = 6", "INSERT INTO Config_VisaPaylink (Terminal) VALUES (6)",
                         "DELETE FROM Config_VisaPayLink_HTTP_Lineas WHERE Terminal = 6",
                         $"INSERT INTO Config_VisaPayLink_HTTP_Lineas (Terminal, Linea, Tipo, Servidor, Descripcion, Activo, ReciboClienteTipoImp, ReciboEstablecimientoTipoImp) VALUES (6, 1, 28, '{App.Server}', 'DATAFONO', 1, 0, 0)"}
            Assert.True(Ta.EjecutarNonQuery(n, Orden), Ta.ErrorDescripcion)
        Next
        Dim Terminal As New VendingTerminal(6)
        Assert.Equal("", Terminal.LoadTerminalSetup())
        GetType(RuntimeState).GetField("terminal", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, Terminal)

        ' The waiting screen's button opens the order screen: its department lists both articles, and
        ' touching each puts it on the order, totalled; paying, the card is chosen and each message closed
        ' (answered from timers while the screens are open).
        Dim Clic = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim Articulos As New List(Of String), Total As Decimal = -1
        Using Espera As New MediaPlayerForm, t As New Timer With {.Interval = 200}, Respuestas As New Timer With {.Interval = 200}
            AddHandler Respuestas.Tick, Sub()
                                            For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                                If TypeOf f Is PaymentMethodForm Then Clic.Invoke(f.Controls.Find("Pago1", True).Single(), {EventArgs.Empty})
                                                If TypeOf f Is TimedMessageForm Then f.Close()
                                            Next
                                        End Sub
            AddHandler t.Tick, Sub()
                                   Dim Pedido = Application.OpenForms.OfType(Of VendingOrderForm)().FirstOrDefault()
                                   If Pedido Is Nothing OrElse Not Pedido.Visible Then Return
                                   t.Stop()
                                   Dim Botones = Function(Nombre As String) Descendientes(Pedido.Controls.Find(Nombre, True).Single()).Where(Function(c) c.Visible)
                                   Clic.Invoke(Botones("ContenedorDepartamentosVending1").OfType(Of CapaUtil.DepartamentoVendingVer34)().Single(Function(d) d.Descripcion = "BEBIDAS"), {EventArgs.Empty})
                                   Dim Plus = Botones("ContenedorPlusVending1").OfType(Of CapaUtil.PLUVendingVer34)().ToList()
                                   Articulos.AddRange(Plus.Select(Function(p) p.Descripcion))
                                   For Each Plu In Plus
                                       Clic.Invoke(Plu, {EventArgs.Empty})
                                   Next
                                   ' The order the screen shows (under Mono its total label shows a changed total only once re-read: README).
                                   Dim Comanda = CType(Pedido.GetType().GetProperty("OrdersDataSet", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Pedido), DsComandas)
                                   Total = Comanda.Comandas_Cabecera(0).Total_Con_Propina
                                   Clic.Invoke(Pedido.Controls.Find("BotonPagar", True).Single(), {EventArgs.Empty})
                               End Sub
            Espera.Show()
            t.Start()
            Respuestas.Start()
            Clic.Invoke(Espera.Controls.Find("TextImageButton", True).Single(), {EventArgs.Empty})
        End Using
        App.Dispose()
        Assert.Equal({"AGUA", "CAFE"}, Articulos)
        Assert.Equal(2.7D, Total)

        ' Charged once, under the number of the series' first document (V600000001), which is the one
        ' saved, with the card's payment: its method and the payment app's reference (its transaction number).
        Assert.Single(App.Requests.Where(Function(r) r.StartsWith("POST /v1/payment")))
        Dim Referencia = Date.Today.ToString("yyMMdd") & "000001"
        Dim Documento = CapaDatosProcesos.DocumentoVenta.LeerDocumento("V6", 1)
        Assert.Equal(2.7D, Documento.Cabecera.Total_Con_Propina)
        Assert.Equal(Referencia, Documento.Cabecera.Referencia_Visa)
        Dim Cobro = CType(Documento.Lin(8).Select().Single(), DsDocumentos.Documentos_PagosRow)
        Assert.Equal({2D, 2.7D}, {Cobro.Forma_Pago, Cobro.Importe_Pago})
        Assert.Equal(Referencia, Cobro.IdPago)
    End Sub

    <Fact>
    Public Sub ElArranqueConElServidorDeBloqueosAlLadoLlegaALaPantallaDeEspera()
        ' The lock server (SvrWCF) beside it: its main form run as its start runs it, on a thread of its own
        ' (its Load opens the lock service on 9011 and the broadcast on 9021, its first show hides it).
        Dim Servidor As SvrWCF.FormServidorBloqueos = Nothing
        Dim Abierto As New Threading.ManualResetEvent(False)
        Dim Hilo As New Threading.Thread(Sub()
                                             Servidor = New SvrWCF.FormServidorBloqueos
                                             AddHandler Servidor.Shown, Sub() Abierto.Set()
                                             Application.Run(Servidor)
                                         End Sub) With {.IsBackground = True}
        Hilo.SetApartmentState(Threading.ApartmentState.STA)
        Hilo.Start()
        ' The application's database (TPVVending's assembly has no version: __0), served by a stand-in started as
        ' the test runner starts its own, with that one database.
        Dim Raiz = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim Datos = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), $"vending-{Guid.NewGuid():N}"))
        Dim Puerto = PuertoLibre()
        Dim Sql = Process.Start(New ProcessStartInfo("dotnet", $"stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port {Puerto} --user usuario --password ""<password>"" --database __0 --schema db/TpvNet.sql --file ""{Datos.FullName}/data.db"" --quiet") With {
                                .WorkingDirectory = Raiz, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim Activa = GetType(CapaUtil.zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        Dim Anterior = Activa.GetValue(Nothing), SinWCF = CapaUtil.zClsAplicacion.WCF_Cliente.ForzadoSinWCF
        Dim Ficheros As New CapaUtil.clsFicherosConexion(True, False)
        Try
            Assert.Contains("listening", Sql.StandardOutput.ReadLine())
            Assert.True(Abierto.WaitOne(60000))

            ' The start stops at its install-path check on this machine's folder; the test runs the step behind it
            ' (with WCF, which no start of this program turns off; the point of sale's start, run before, does).
            CapaUtil.zClsAplicacion.WCF_Cliente.ForzadoSinWCF = False
            Traducs.Traducs.Inicializar()
            CapaUtil.zClsAplicacion.Rutas.Inicializar()
            Assert.Contains("T6300", CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion())
            ' The connection file's active connection: the stand-in, and the lock server on this machine.
            Dim ds As New CapaUtil.DsConexionesRemotas()
            Dim Fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", Puerto, "127.0.0.1", 9011, "", "usuario", "<password>", 9021, CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
            Ficheros.ConexionActivaGrabar(Fila)
            ' This machine's terminal (1, no Codterm.ini) set up in that database.
            Dim Conexion As New CapaUtil.zClsAplicacion.ConexBdp(Fila) With {.BaseDatosConexion = "__0"}
            Activa.SetValue(Nothing, Conexion)
            TerminalVending(1)

            ' Its WCF login and database checks pass (a message they show is answered and kept); then the
            ' waiting screen its start shows (My.MyApplication's main form).
            Dim Fallo As String = Nothing
            Dim Mensajes As New List(Of String)
            BackOfficeTests.Ventanas(Sub() Fallo = RuntimeState.Arrancar(), Mensajes)
            Assert.Empty(Mensajes)
            Assert.Equal("", Fallo)
            Assert.True(CapaUtil.zClsAplicacion.WCF_Cliente.TengoWCF())
            Dim Arranque = GetType(RuntimeState).Assembly.GetType("TPVVending.My.MyApplication", True)
            Dim App = Activator.CreateInstance(Arranque, True)
            Arranque.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(App, Nothing)
            Using Espera = CType(Arranque.GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(App), MediaPlayerForm)
                Espera.Show()
                Assert.True(Espera.Visible)
            End Using
            CapaUtil.zClsAplicacion.WCF_Cliente.Finalizar()
        Finally
            Ficheros.ConexionActivaBorrar()
            CapaUtil.zClsAplicacion.WCF_Cliente.ForzadoSinWCF = SinWCF
            ' Its closed client goes too, so the files of later starts without WCF stay on this machine.
            GetType(CapaUtil.zClsAplicacion).GetField("mWCF_Cliente", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, Nothing)
            Activa.SetValue(Nothing, Anterior)
            Servidor?.Invoke(Sub() Servidor.Close())
            Sql.Kill()
            Sql.WaitForExit()
            Datos.Delete(True)
        End Try
    End Sub

    ' A vending terminal's set-up as its start reads it: its Terminales row, its Config_Vending row (the profile
    ' numbered as the terminal, price 1) and its sales series with a ticket and a receipt printer.
    Private Shared Sub TerminalVending(Terminal As Integer)
        Dim Ta As New CapaUtil.zTableAdapter
        Dim n As Integer
        For Each Orden In {"DELETE FROM Config_Vending WHERE Terminal = {0}", "DELETE FROM TerminalesSeries WHERE Terminal = {0}"}
            Assert.True(Ta.EjecutarNonQuery(n, String.Format(Orden, Terminal)), Ta.ErrorDescripcion)
        Next
        BackOfficeTests.Registro(New DsTerminales.TerminalesDataTable, Terminal)
        BackOfficeTests.Registro(New DsConfig_Vending.Config_VendingDataTable, Terminal, "Terminal")
        BackOfficeTests.Registro(New DsSeriesTpv.SeriesTpvDataTable, $"V{Terminal}", "Serie")
        BackOfficeTests.Registro(New DsImpresoras.ImpresorasDataTable, Terminal)
        For Each Orden In {"UPDATE Config_Vending SET Num_Perfil = {0}, Tipo_Precio = 1 WHERE Terminal = {0}",
                         "INSERT INTO TerminalesSeries (Terminal, TipoMovimiento, Serie, Impresora, ImpresoraComprobante, ImpresoraOpcional) VALUES ({0}, 0, 'V{0}', {0}, {0}, 0)"}
            Assert.True(Ta.EjecutarNonQuery(n, String.Format(Orden, Terminal)), Ta.ErrorDescripcion)
        Next
    End Sub

    Private Shared Function Descendientes(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(h) {h}.Concat(Descendientes(h)))
    End Function

    Private Shared Function PuertoLibre() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim puerto As Integer = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return puerto
    End Function

End Class
