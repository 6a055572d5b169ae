Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' The point of sale (App + App.Sales + App.MainMenu, one program): its main menu as the program builds
' it, and its options opening their screens.
Public Class PuntoVentaTests
    Implements IDisposable

    ' The default terminal as the test found it, given back at its end (TerminalDeBarra makes it the sale's).
    Private ReadOnly TerminalAnterior As Decimal = zClsAplicacion.TerminalPorDefecto

    Public Sub Dispose() Implements IDisposable.Dispose
        TerminalDeLaMaquina(TerminalAnterior)
    End Sub

    ''' <summary>
    ''' This machine's terminal (what its Codterm.ini file gives, unread here), set in memory only.
    ''' </summary>
    Friend Shared Sub TerminalDeLaMaquina(Terminal As Decimal)
        GetType(zClsAplicacion).GetField("mTerminalDefecto", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, Terminal)
    End Sub

    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    Private Shared Function Botones(c As Control) As List(Of CapaRecursos.BotonGris)
        Dim r As New List(Of CapaRecursos.BotonGris)
        For Each hijo As Control In c.Controls
            If TypeOf hijo Is CapaRecursos.BotonGris Then r.Add(CType(hijo, CapaRecursos.BotonGris)) Else r.AddRange(Botones(hijo))
        Next
        Return r
    End Function

    <Fact>
    Public Sub ElMenuPrincipalMuestraSusOpcionesYCadaUnaAbreSuPantalla()
        ' The installation's general parameters, which the screens read.
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        ' The TPV option's screen starts the sale of this machine's terminal.
        TerminalDeBarra()
        ' The program's main form (My.MyApplication's MainForm), by its name in the program.
        Using Menu = CType(Activator.CreateInstance(GetType(MenuGeneralForm).Assembly.GetType("MainMenuForm", True)), MenuGeneralForm)
            Menu.Show()
            ' No hospitality or hairdresser's licence here: the full menu without a mode option.
            Assert.Equal({"TPV", "Caja", "Listados", "Artículos", "Clientes", "Empleados", "Configuración", "Utilidades", "Comunicaciones", "Copias de seguridad", "Salir"},
                         Botones(Menu).Select(Function(b) b.Text).ToArray())

            ' Each option opens its screen as a dialog, closed here once it is up (with any message it shows),
            ' once its window runs: a dialog closed while it is being shown is lost under Mono.
            Dim Pantallas As New Dictionary(Of String, Type) From {
                {"TPV", GetType(NetworkStateForm)}, {"Caja", GetType(CashDrawerForm)}, {"Listados", GetType(ReportListForm)}, {"Artículos", GetType(FormsBasicos.ArticleForm3)},
                {"Clientes", GetType(FormsBasicos.CustomerForm)}, {"Empleados", GetType(FormsBasicos.WaiterEditForm)}, {"Configuración", GetType(FormsBasicos.TerminalConfigForm)}, {"Utilidades", GetType(UtilitiesForm)},
                {"Comunicaciones", GetType(CapaDatosProcesos.CommunicationsForm)}, {"Copias de seguridad", GetType(BackupForm)}}
            For Each Opcion In Pantallas
                Dim Abiertas As New List(Of Type)
                Using t As New System.Windows.Forms.Timer With {.Interval = 300}
                    AddHandler t.Tick, Sub()
                                           For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                               Abiertas.Add(f.GetType()) : f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                                           Next
                                       End Sub
                    t.Start()
                    ' The button pressed with Enter (its Click, as a tap raises it).
                    GetType(CapaRecursos.BotonGris).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Botones(Menu).First(Function(b) b.Text = Opcion.Key), {New KeyEventArgs(Keys.Enter)})
                End Using
                Assert.Contains(Opcion.Value, Abiertas)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UnaVentaDeDosArticulosSeCobraEnEfectivoConCambioYUnaFormaDePagoAjenaSeRechaza()
        Const Terminal As Integer = 59
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each s In {"DELETE FROM Articulos WHERE Codigo IN (5901, 5902)", "DELETE FROM FormasDePago WHERE Codigo = 1", $"DELETE FROM Terminales WHERE Codigo = '{Terminal}'",
                       "INSERT INTO Articulos (Codigo, Descripcion, PVP1) VALUES (5901, 'CORTADO', 1.2)", "INSERT INTO Articulos (Codigo, Descripcion, PVP1) VALUES (5902, 'BOCADILLO', 4.35)",
                       "INSERT INTO FormasDePago (Codigo, Descripcion, Tipo_FP, FormaPago_Destino, Tipo_Pasarela, FP_SinCambio, NoAbrirCajon, Sumar_Importe_Aviso_Caja, Pagos_No_Acumulables, Recibo_Bancario, EmitirVencimientos_SinRecibos, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web) VALUES (1, 'EFECTIVO', 0, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0)",
                       $"INSERT INTO Terminales (Codigo, Descripcion, Forma_Pago1) VALUES ('{Terminal}', 'CAJA', '1')"}
            Assert.True(Ta.EjecutarNonQuery(n, s), s & ": " & Ta.ErrorDescripcion)
        Next

        ' The order: two coffees and a sandwich at the articles' prices (VAT 10% included).
        Dim Articulos As New DataTable
        Ta.FillConParametros(Articulos, "Codigo, PVP1", "Articulos", "Codigo IN (5901, 5902)", New List(Of SqlClient.SqlParameter))
        Dim Pedido As New CapaDatosProcesos.Order2(True, False, False, False, False, False, False, False, True)
        Pedido.NuevaComanda()
        Pedido.Cabecera.Terminal = Terminal
        Pedido.Cabecera.IVA_Incluido = True
        For Each a As DataRow In Articulos.Select("", "Codigo")
            Dim L = CType(Pedido.Lin(CapaDatosProcesos.Order2.Tabla.Lineas).NewRow, CapaDatos.DsComandas.Comandas_LineasRow)
            L.Terminal = Terminal
            L.Linea = CDec(a("Codigo")) - 5900
            CapaDatosProcesos.Order2.InitializeLineRow(L)
            L.PLU = CDec(a("Codigo"))
            L.Unidades = If(L.PLU = 5901, 2, 1)
            L.Precio = CDec(a("PVP1"))
            L.Codigo_IVA = 2
            L.IVA = 10
            Pedido.RegisterLine(L)
        Next
        Assert.Equal(6.75D, Pedido.Cabecera.Total_Con_Propina)

        Dim Caja As New CapaDatosProcesos.PosTerminalConfig(Terminal, Date.Today, Terminal, True)
        Dim Cobro As New CapaDatosProcesos.PaymentDistributor(New CapaDatosProcesos.PaymentRequest With {.Order = Pedido, .Total = Pedido.Cabecera.Total_Con_Propina, .Balance = Pedido.PaidAmount,
            ._ticket = Caja, ._session = New CapaDatosProcesos.TerminalSeriesCatalog(Terminal),
            .PaymentMethods = Caja.ObtenerFormasPagoTerminal(New CapaDatosProcesos.ReportTotals.ReportTotalsDetail With {._isPrinted = True})})

        ' A payment method the till doesn't have is refused with its message, and nothing is paid.
        Dim Ajena = Cobro.CalculatePayments(7, 5D).Single()
        Assert.False(Ajena.IsPaid)
        Assert.Equal(Traducs.Traducs.Traduc(22126), Ajena.Code)
        Assert.Equal(6.75D, Cobro.ImportePendiente())

        ' 10 handed over in cash: 6.75 paid, 3.25 change.
        Dim Efectivo = Cobro.CalculatePayments(1, 10D).Single()
        Assert.True(Efectivo.IsPaid, Efectivo.Code)
        Assert.Equal(3.25D, Efectivo.Change)
        Assert.True(Cobro.ConfirmarPagos())
        Assert.Equal(6.75D, Pedido.PaidAmount)
    End Sub

    ''' <summary>
    ''' A row of Tabla under Codigo (in its key column Clave) with every column the typed table knows
    ''' given a value (the stand-in's schema keeps many flags as text, which must read as a Boolean).
    ''' </summary>
    Friend Shared Sub FilaCompleta(Tabla As DataTable, Codigo As Integer, Optional Clave As String = "Codigo")
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Dim Bd As New DataTable
        Ta.FillRaw(Bd, $"SELECT * FROM {Tabla.TableName} WHERE 1 = 0", True, True)
        Dim Columnas = Tabla.Columns.Cast(Of DataColumn)().Where(Function(c) Bd.Columns.Contains(c.ColumnName)).ToList()
        Dim Valores = Columnas.Select(Function(c) If(c.ColumnName = Clave, CStr(Codigo), If(c.DataType Is GetType(String), "''", If(c.DataType Is GetType(Date), "'2000-01-01'",
                                          If(c.DataType Is GetType(Boolean) AndAlso Bd.Columns(c.ColumnName).DataType Is GetType(String), "'False'", "0")))))
        Assert.True(Ta.EjecutarNonQuery(n, $"DELETE FROM {Tabla.TableName} WHERE {Clave} = {Codigo}"), Ta.ErrorDescripcion)
        Assert.True(Ta.EjecutarNonQuery(n, $"INSERT INTO {Tabla.TableName} ({String.Join(", ", Columnas.Select(Function(c) c.ColumnName))}) VALUES ({String.Join(", ", Valores)})"), Ta.ErrorDescripcion)
    End Sub

    ''' <summary>
    ''' This machine's terminal as the sales engine (CapaDatosProcesos OrderEntry) and the TPV screen take it: a bar
    ''' terminal that collects in cash directly, its shop, its ticket series, a waiter, two articles
    ''' on its PLU profile (the first in OLE colours, as the profile's editor saves them) and its key
    ''' bar (waiter, code typed, amount handed over). The engine keeps one terminal and its
    ''' configuration a process, so every test that starts it sets up this one.
    ''' </summary>
    Friend Shared Sub TerminalDeBarra()
        Const Terminal As Integer = 8
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        TerminalDeLaMaquina(Terminal)
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        FilaCompleta(New CapaDatos.DsTerminales.TerminalesDataTable, Terminal)
        FilaCompleta(New CapaDatos.DsLocales.LocalesDataTable, 5910)
        FilaCompleta(New CapaDatos.DsCamareros.CamarerosDataTable, 9)
        FilaCompleta(New CapaDatos.DsParametrosTpv.Tpv_ArticulosDataTable, 5911)
        FilaCompleta(New CapaDatos.DsParametrosTpv.Tpv_ArticulosDataTable, 5912)
        FilaCompleta(New CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilDataTable, 5911, "Cod_Articulo")
        FilaCompleta(New CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilDataTable, 5912, "Cod_Articulo")
        For Each s In {$"UPDATE Terminales SET Sistema_Acsesos = '2', Codigo_Local = 5910, Forma_Pago1 = '1', Pago_Directo = '{CInt(ModTiposTpv.PagosDirectos.Activado)}' WHERE Codigo = {Terminal}",
                       "UPDATE Tpv_Articulos SET Descripcion = 'CORTADO', PVP1 = 1.2, Es_Vendible = 1, Codigo_IVA_Venta = 2 WHERE Codigo = 5911",
                       "UPDATE Tpv_Articulos SET Descripcion = 'BOCADILLO', PVP1 = 4.35, Es_Vendible = 1, Codigo_IVA_Venta = 2 WHERE Codigo = 5912",
                       "DELETE FROM Tpv_Articulos WHERE Codigo = 5999",
                       "DELETE FROM FormasDePago WHERE Codigo = 1",
                       "INSERT INTO FormasDePago (Codigo, Descripcion, Tipo_FP, FormaPago_Destino, Tipo_Pasarela, FP_SinCambio, NoAbrirCajon, Sumar_Importe_Aviso_Caja, Pagos_No_Acumulables, Recibo_Bancario, EmitirVencimientos_SinRecibos, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web) VALUES (1, 'EFECTIVO', 0, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0)",
                       "DELETE FROM SeriesTpv WHERE Serie = 'TK8'", "INSERT INTO SeriesTpv (Serie, Descripcion, Iva_Incluido, Tipo_Documento) VALUES ('TK8', 'TICKETS', 1, 0)",
                       $"DELETE FROM TerminalesSeries WHERE Terminal = {Terminal}", $"INSERT INTO TerminalesSeries (Terminal, TipoMovimiento, Serie, Impresora) VALUES ({Terminal}, 0, 'TK8', 0)",
                       "DELETE FROM Documentos_Cabecera WHERE Serie = 'TK8'", "DELETE FROM Documentos_Lineas WHERE Serie = 'TK8'", "DELETE FROM Documentos_Pagos WHERE Serie = 'TK8'",
                       $"DELETE FROM Caja_Arqueo WHERE Terminal = {Terminal}", $"DELETE FROM Caja_Lineas WHERE Terminal = {Terminal}", $"DELETE FROM Caja_SubLineas WHERE Terminal = {Terminal}",
                       "UPDATE Tpv_ArticulosPerfil SET Descripcion = 'CORTADO', PVP1 = 1.2, Cod_Iva_Venta = 2, Vendible = 1, Es_Articulo_Vendible_TPV = 1, Posicion_Pantalla = 1, Color_Fondo = 43520, Color_Letra = 16777215 WHERE Cod_Articulo = 5911",
                       "UPDATE Tpv_ArticulosPerfil SET Descripcion = 'BOCADILLO', PVP1 = 4.35, Cod_Iva_Venta = 2, Vendible = 1, Es_Articulo_Vendible_TPV = 1, Posicion_Pantalla = 2 WHERE Cod_Articulo = 5912",
                       $"DELETE FROM BotoneraTPV WHERE CodigoTerminal = {Terminal}",
                       $"INSERT INTO BotoneraTPV (CodigoTerminal, Tipo, Pagina, Fila, Columna, TamanyoH, TamanyoW, Funcion, Texto1) VALUES ({Terminal}, 0, 0, 0, 0, 1, 1, {CInt(ModTiposTpv.FuncionesTpv.TpvEmpleado)}, 'EMPLEADO')",
                       $"INSERT INTO BotoneraTPV (CodigoTerminal, Tipo, Pagina, Fila, Columna, TamanyoH, TamanyoW, Funcion, Texto1) VALUES ({Terminal}, 0, 0, 0, 1, 1, 1, {CInt(ModTiposTpv.FuncionesTpv.TpvPLU)}, 'PLU')",
                       $"INSERT INTO BotoneraTPV (CodigoTerminal, Tipo, Pagina, Fila, Columna, TamanyoH, TamanyoW, Funcion, Texto1) VALUES ({Terminal}, 0, 0, 0, 2, 1, 1, {CInt(ModTiposTpv.FuncionesTpv.TpvImporteEntregado)}, 'EFECTIVO')"}
            Assert.True(Ta.EjecutarNonQuery(n, s), s & ": " & Ta.ErrorDescripcion)
        Next
    End Sub

    <Fact>
    Public Sub UnaVentaTecleadaEnElMotorDeVentaSeCobraEnEfectivoConCambioYUnCodigoQueNoExisteSeRechaza()
        ' The sales engine the TPV screen drives (CapaDatosProcesos OrderEntry) on the terminal above.
        Const Terminal As Integer = 8
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        TerminalDeBarra()

        ' The functions the screen's keys run: the waiter, the codes typed (units*code), the amount handed over.
        Dim Mensajes As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of zMsgBox)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       Mensajes.Add(f.Controls.Find("lblAviso", True).Single().Text) : f.Close()
                                   Next
                               End Sub
            t.Start()
            Using Venta As New CapaDatosProcesos.OrderEntry(Terminal, Date.Today, 1, Nothing, 0D, Nothing)
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvEmpleado, Nothing, "9")
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPLU, Nothing, "2*5911")
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPLU, Nothing, "5912")
                ' A code that names no article: the engine's message, nothing added.
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPLU, Nothing, "5999")
                Assert.Equal({String.Format(Traducs.Traducs.Traduc(9123), 5999D)}, Mensajes.ToArray())
                Assert.Equal(2, Venta.CurrentOrder.Lin(CapaDatosProcesos.Order2.Tabla.Lineas).Rows.Count)
                Assert.Equal(6.75D, Venta.CurrentOrder.Cabecera.Total_Con_Propina)

                ' 10 handed over in cash: the ticket is saved and the order left empty for the next sale.
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvImporteEntregado, Nothing, "10")
                Assert.Equal(0, Venta.CurrentOrder.Lin(CapaDatosProcesos.Order2.Tabla.Lineas).Rows.Count)
            End Using
            t.Stop()
        End Using
        Assert.Single(Mensajes)

        ' The ticket, its lines and its cash payment with the change, in the database.
        Dim Ticket As New DataTable
        Ta.FillRaw(Ticket, "SELECT Total_Documento, (SELECT SUM(Total_Linea) FROM Documentos_Lineas WHERE Serie = 'TK8') AS Lineas, " &
                           "(SELECT Importe_Pago FROM Documentos_Pagos WHERE Serie = 'TK8' AND Forma_Pago = 1) AS Pagado, " &
                           "(SELECT Entregado FROM Documentos_Pagos WHERE Serie = 'TK8' AND Forma_Pago = 1) AS Entregado, " &
                           "(SELECT Cambio FROM Documentos_Pagos WHERE Serie = 'TK8' AND Forma_Pago = 1) AS Cambio FROM Documentos_Cabecera WHERE Serie = 'TK8'", True, True)
        Assert.Equal({6.75D, 6.75D, 6.75D, 10D, 3.25D}, Ticket.Rows.Cast(Of DataRow).Single().ItemArray.Select(Function(v) CDec(v)).ToArray())
        ' The day's cash of the terminal took the cash collected.
        Assert.Equal(6.75D, CDec(Ta.EjecutarEscalar($"SELECT SUM(Importe_Entrada) FROM Caja_Lineas WHERE Terminal = {Terminal} AND FormaPago = 1")))
    End Sub

    <Fact>
    Public Sub EnLaContabilidadLasLineasSinCuentaOConCuentaNoNumericaVanALaCuentaDeVentasDeLaSerie()
        ' One invoice of terminal 8 with a line whose code names no article (its account reads null
        ' through the outer join) and one whose article has a non-numeric sales account.
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        FilaCompleta(New CapaDatos.DsArticulos.ArticulosDataTable, 5997)
        FilaCompleta(New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable, 990001, "Numero")
        FilaCompleta(New CapaDatos.DsDocumentos.Documentos_LineasDataTable, 990001, "Linea")
        FilaCompleta(New CapaDatos.DsDocumentos.Documentos_LineasDataTable, 990002, "Linea")
        For Each s In {"DELETE FROM Articulos WHERE Codigo = 5996",
                       "UPDATE Articulos SET Cuenta_PGC_Ventas = 'VENTAS' WHERE Codigo = 5997",
                       "UPDATE Documentos_Cabecera SET Serie = 'FC8', Tipo = 1, Terminal = 8, Fecha_Sistema = '2024-03-01' WHERE Numero = 990001",
                       "UPDATE Documentos_Lineas SET Serie = 'FC8', Numero = 990001, Tipo = 1, Terminal = 8, PLU = 5996, Total_Con_Rec_Dto = 10, IVA = 21 WHERE Linea = 990001",
                       "UPDATE Documentos_Lineas SET Serie = 'FC8', Numero = 990001, Tipo = 1, Terminal = 8, PLU = 5997, Total_Con_Rec_Dto = 2.5, IVA = 21 WHERE Linea = 990002"}
            Assert.True(Ta.EjecutarNonQuery(n, s), s & ": " & Ta.ErrorDescripcion)
        Next
        Dim Serie = New CapaDatos.DsSeriesTpv.SeriesTpvDataTable().NewSeriesTpvRow()
        Serie.Cta_Ventas = "70000000"

        Using Exportacion As New AccountingExportForm()
            Dim Campo = Function(Nombre As String) GetType(AccountingExportForm).GetField(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ' An entry with no account line yet, as the export starts each one.
            Campo("_lastLineIndex").SetValue(Exportacion, -1)
            GetType(AccountingExportForm).GetMethod("GroupDocumentLinesByAccount", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Exportacion, {Serie, 8D, #3/1/2024#, 990001D, Nothing, 1D})
            ' Both amounts are in the entry, under the series' account.
            Assert.Equal({"70000000"}, CType(Campo("SalesAccountCodes").GetValue(Exportacion), String()))
            Assert.Equal({12.5D}, CType(Campo("SalesAccountBases").GetValue(Exportacion), Decimal()))
        End Using
    End Sub

    <Fact>
    Public Sub UnaExportacionDeArticulosQueNoPuedeGrabarSuFicheroDevuelveLosBotonesDeLaPantalla()
        ' One article to export, and a folder in the place of the export file, so writing it fails.
        FilaCompleta(New CapaDatos.DsArticulos.ArticulosDataTable, 5983)
        Dim Carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "artcon" & Guid.NewGuid.ToString("N"))).FullName
        IO.Directory.CreateDirectory(Carpeta & "\ARTCON.Dat")
        Using Exportacion As New ArticleExportForm()
            Dim Elemento = Function(Nombre As String) CType(GetType(ArticleExportForm).GetProperty(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Exportacion), Control)
            Exportacion.Show()
            Elemento("StartArticleValue").Text = "5983"
            Elemento("EndArticleValue").Text = "5983"
            Elemento("ExportPathValue").Text = Carpeta
            Elemento("TipoPrecio").Text = "1"
            ' The export confirmed; its failure reaches the caller.
            BackOfficeTests.Ventanas(Sub() Assert.ThrowsAny(Of Exception)(Sub() GetType(ArticleExportForm).GetMethod("Exportar_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Exportacion, {Nothing, EventArgs.Empty})))
            Assert.True(Elemento("ExportButton").Visible AndAlso Elemento("ExitButton").Visible AndAlso Elemento("HelpButton").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub UnaExportacionDeArticulosGrabaLaTaraRedondeadaALaCentesimaMasProxima()
        ' One article with a tare of 0.121.
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        FilaCompleta(New CapaDatos.DsArticulos.ArticulosDataTable, 5984)
        Assert.True(Ta.EjecutarNonQuery(n, "UPDATE Articulos SET Tara = 0.121 WHERE Codigo = 5984"), Ta.ErrorDescripcion)
        Dim Carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "artcon" & Guid.NewGuid.ToString("N"))).FullName
        Using Exportacion As New ArticleExportForm()
            Dim Elemento = Function(Nombre As String) CType(GetType(ArticleExportForm).GetProperty(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Exportacion), Control)
            Exportacion.Show()
            Elemento("StartArticleValue").Text = "5984"
            Elemento("EndArticleValue").Text = "5984"
            Elemento("ExportPathValue").Text = Carpeta
            Elemento("TipoPrecio").Text = "1"
            BackOfficeTests.Ventanas(Sub() GetType(ArticleExportForm).GetMethod("Exportar_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Exportacion, {Nothing, EventArgs.Empty}))
        End Using
        ' The tare (after code, description, price, alternative code, department and VAT: 55 characters) in thousandths.
        Assert.Equal("00120", IO.File.ReadAllText(Carpeta & "\ARTCON.Dat").Substring(55, 5))
    End Sub

    <Fact>
    Public Sub EnElEnvioDeDatosLaMarcaDeCocinaDeLosDisenyosMatricialesEnviaSusDisenyos()
        ' A kitchen design for matrix printers in the designs' folder.
        Dim Fichero = IO.Path.Combine(IO.Directory.CreateDirectory(zClsAplicacion.Rutas.Disenyos).FullName, zModImpresionDeclaracions.StrMascaraNombreDisenyo(zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT) & "98.dis")
        IO.File.WriteAllText(Fichero, "")
        Dim Ficheros As New DataTable
        Ficheros.Columns.Add("Ruta") : Ficheros.Columns.Add("Rel")
        Using Envio As New ShipmentDataForm()
            GetType(ShipmentDataForm).GetField("dtfiles", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Envio, Ficheros)
            ' The kitchen tick of the matrix designs, the same place as in the driver designs.
            CType(GetType(ShipmentDataForm).GetProperty("MatrixDesignsList", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Envio), CheckedListBox).SetItemChecked(3, True)
            GetType(ShipmentDataForm).GetMethod("DameInt", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Envio, Nothing)
        End Using
        Assert.Contains(Fichero, Ficheros.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Ruta"))))
    End Sub

    <Fact>
    Public Sub LasEstadisticasEspecialesSumanLasVentasDeSusArticulosEnSuSubfamiliaYSuMarca()
        ' Two articles of brand 598 and subfamily 98, sold on one day and in season V24.
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each Codigo In {5981, 5982}
            FilaCompleta(New CapaDatos.DsArticulos.ArticulosDataTable, Codigo)
            FilaCompleta(New CapaDatos.DsDocumentos.Documentos_LineasDataTable, 990100 + Codigo - 5980, "Linea")
        Next
        For Each s In {"DELETE FROM Marcas WHERE Codigo = 598", "INSERT INTO Marcas (Codigo, Descripcion) VALUES (598, 'MARCA')",
                       "DELETE FROM SubFamilias WHERE Codigo = 98", "INSERT INTO SubFamilias (Codigo, Descripcion) VALUES (98, 'CAMISAS')",
                       "UPDATE Articulos SET Codigo_Marca = 598, CodSubfamilia = 98 WHERE Codigo IN (5981, 5982)",
                       "UPDATE Documentos_Lineas SET PLU = 5981, Unidades = 2, Total_Real_Linea = 10, Fecha = '2024-03-01', Temporada = 'V24', Temporada_Activa = 'V24' WHERE Linea = 990101",
                       "UPDATE Documentos_Lineas SET PLU = 5982, Unidades = 1, Total_Real_Linea = 5.5, Fecha = '2024-03-01', Temporada = 'V24', Temporada_Activa = 'V24' WHERE Linea = 990102"}
            Assert.True(Ta.EjecutarNonQuery(n, s), s & ": " & Ta.ErrorDescripcion)
        Next

        Using Estadistica As New SpecialStatisticsForm()
            Dim Elemento = Function(Nombre As String) GetType(SpecialStatisticsForm).GetProperty(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Estadistica)
            Dim Ejecutar = Sub(Nombre As String) GetType(SpecialStatisticsForm).GetMethod(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Estadistica, Nothing)
            Dim Datos = CType(Elemento("SpecialStatisticsDataSet"), CapaDatos.DsEstadisticaEspecial)
            For Each Editor In {"NumericEditor1", "NumericEditor2", "BrandNumericEditor", "NumericEditor5"}
                CType(Elemento(Editor), TellaNoEditorNumerico).Value = 598D
            Next
            CType(Elemento("FechaInicial"), TellaNoEditorFecha).Value = #3/1/2024#
            CType(Elemento("DateEditor1"), TellaNoEditorFecha).Value = #3/1/2024#
            CType(Elemento("Temporada"), TellaNoEditorTexto).Text = "V24"

            ' The sales by brand: the subfamily and the brand total their articles' 3 units and 15.50.
            Ejecutar("LoadSalesData")
            Assert.Equal({3D, 15.5D}, {Datos.DtSubFamilia1.Single().UniVenta_SubFam, Datos.DtSubFamilia1.Single().ImpVenta_SubFam})
            Assert.Equal({3D, 15.5D}, {Datos.DtMarca1.Single().UniVenta_Marca, Datos.DtMarca1.Single().ImpVenta_Marca})
            ' The same for the season's sales.
            Ejecutar("BuildBrandSubFamilyReport")
            Assert.Equal(15.5D, Datos.DtSubFamiliaTres.Single().ImpTemporadaSubFam)
            Assert.Equal(15.5D, Datos.DtMarcaTres.Single().ImpTemporadaMarca)
        End Using
    End Sub

    <Fact>
    Public Sub EnLasEstadisticasEspecialesLasVentasDeUnArticuloSeMuestranComoImporteYSuStockComoUnidades()
        Using Estadistica As New SpecialStatisticsForm()
            GetType(SpecialStatisticsForm).GetProperty("FocusController", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Estadistica, New zClsFoco())
            GetType(SpecialStatisticsForm).GetMethod("ConfigureGridRestrictions", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Estadistica, Nothing)
            ' The second grid's columns at article level (band 2) take the formats of the same columns at subfamily level (band 1).
            Dim Grid = CType(GetType(SpecialStatisticsForm).GetProperty("Grid2", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Estadistica), TellaNoGrid)
            Dim Formato = Function(Columna As String, Banda As Integer)
                              Dim R = CType(GetType(TellaNoGrid).GetMethod("zRestricBuscar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Grid, {Columna, Banda}), zClsRestriccion)
                              Return $"{R.MostrarMoneda} {R.Precision} {R.Scale}"
                          End Function
            Assert.Equal(Formato("ImpVentaSubFam", 1), Formato("ImpVentaArt", 2))
            Assert.Equal(Formato("StockActualSubFam", 1), Formato("StockActualArt", 2))
        End Using
    End Sub

End Class
