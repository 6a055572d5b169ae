Imports System.Windows.Forms
Imports Xunit
Imports CapaDatosCocina
Imports CapaUtil

' Cocina (the kitchen display): an order is named in the notices to the terminals by its type and
' reference; the monitor screen shows the orders of the kitchen's database (the stand-in .ci/run starts).
Public Class CocinaTests

    ''' <summary>
    ''' Each call builds its row in a fresh DsMonitorCocina. Only the order type and the reference
    ''' vary; every other column is fixed.
    ''' </summary>
    Private Shared Function Comanda(tipo As Byte, referencia As Decimal) As DsMonitorCocina.CabeceraComandaRow
        Dim ds As New DsMonitorCocina
        Return ds.CabeceraComanda.AddCabeceraComandaRow(3, 57, 4, referencia, "TERRAZA", "ANA", 2, tipo, Date.Now, 1, Date.Now, 7, 7, "ANA", 0)
    End Function

    <Fact>
    Public Sub UnaComandaSeNombraPorSuTipoYReferencia()
        ' Type 0, 1 and 2 give Tab, Mesa and SDO, each followed by a space and the reference.
        Assert.Equal("Tab 12", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(0, 12)))
        Assert.Equal("Mesa 5", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(1, 5)))
        Assert.Equal("SDO 8", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(2, 8)))
        ' Without a reference it is the bar.
        Assert.Equal("Barra", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(1, 0)))
    End Sub

    ''' <summary>The tiles of a screen that show an order.</summary>
    Private Shared Function ComandasMostradas(c As Control) As List(Of CtrlComandaCocina)
        ' Walks the control tree depth-first, descending into every child, tiles included. A tile
        ' counts only when it is visible and holds an order.
        Dim r As New List(Of CtrlComandaCocina)
        For Each hijo As Control In c.Controls
            Dim ficha = TryCast(hijo, CtrlComandaCocina)
            If ficha IsNot Nothing AndAlso ficha.Visible AndAlso ficha.ComandaMostrada IsNot Nothing Then r.Add(ficha)
            r.AddRange(ComandasMostradas(hijo))
        Next
        Return r
    End Function

    ''' <summary>The texts a tile's grid draws, row by row.</summary>
    Private Shared Function TextosDeLaFicha(ficha As Control, Optional rejilla As String = "GridComanda") As List(Of String)
        ' The named grid must contain exactly one DataGridView; Find with True searches nested
        ' containers.
        Dim vista = ficha.Controls.Find(rejilla, True).Single().Controls.OfType(Of DataGridView)().Single()
        Dim r As New List(Of String)
        ' Cells are flattened row by row. Convert.ToString turns Nothing and DBNull into empty
        ' strings.
        For i = 0 To vista.RowCount - 1
            For j = 0 To vista.ColumnCount - 1
                r.Add(Convert.ToString(vista.Rows(i).Cells(j).Value))
            Next
        Next
        Return r
    End Function

    ''' <summary>The kitchen's start and its orders 57 and 58 with their dishes.</summary>
    Private Shared Function Arrancar() As zTableAdapter
        ' The kitchen's start, as its main menu makes it (version 39.3, data id 2). Its install-path
        ' check refuses a folder that is no brand\application one, as this machine's is, so the test
        ' begins behind it with the rest of that start: its database on the stand-in, then its minimum data.
        Assert.Equal("T6300", zsCapaDatos.Inicializar(39, 3, "", 2, #10/21/2026#, New Cocina.GestorReconexionCocina))
        zClsAplicacion.InicializarVariables(39, 3, "", 2, #10/21/2026#)
        zClsAplicacion.ObjetoConversion = New zConversorTPV
        ' Inicializar_ConEmpresaYVersion returns an empty string on success.
        Assert.Equal("", zClsAplicacion.Rutas.Inicializar_ConEmpresaYVersion())
        Dim Datos As New zClsAplicacion.ConexBdp.ConexionSQL(zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser, "ConexCocina", "127.0.0.1,1433", zClsAplicacion.Sql.CadenaNombreBD)
        ' User and password go on the ConexionSQL before it is wrapped in a ConexBdp.
        Datos.Usuario = "usuario"
        Datos.Password = "<password>"
        Dim Conex As New zClsAplicacion.ConexBdp(Datos)
        Conex.DescativarWCF()
        ' The local connection is a parameter copy of the one with WCF turned off.
        Dim ConexLocal As New zClsAplicacion.ConexBdp
        ConexLocal.CopiarParametros(Conex)
        ' ForzadoSinWCF is shared, so the connection set up next runs without WCF.
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        ' If maps Nothing to "", so InicializarConexion passes whether it returns Nothing or an
        ' empty string.
        Assert.Equal("", If(zClsAplicacion.InicializarConexion(ConexLocal, Conex, False, False, False, zClsAplicacion.TipoDispositivo.NoDispositivo, New Cocina.GestorReconexionCocina), ""))
        ' CrearDatosMinimos fills the minimum rows the kitchen screens rely on.
        ClsDatosMinimos.CrearDatosMinimos()

        Dim Ta As New zTableAdapter
        Dim n As Integer
        ' All orders are cleared, so the monitor only ever sees 57 and 58.
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM CabeceraComanda"))
        For Each numero In {57, 58}
            ' NumeroReferencia is numero - 45: 57 gives 12 and 58 gives 13. Tipo_Comanda 1 names
            ' them Mesa 12 and Mesa 13.
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO CabeceraComanda (Terminal, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, " &
                "Tipo_Comanda, HoraAlta, SuTurno, HoraModificacion, CodEmpleadoApertura, CodEmpleadoUltimoEnvio, NombreEmpleadoUltimoEnvio, IdVending) " &
                $"VALUES (3, {numero}, 4, {numero - 45}, 'TERRAZA', 'ANA', 2, 1, '2026-03-05 13:30:00', 1, '2026-03-05 13:35:00', 7, 7, 'ANA', 0)"))
        Next
        ' Their dishes, first course: two for order 57, one for 58.
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM ComandaNiveles"))
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM ComandasLineas"))
        For Each linea In {(57, 1, "CAFE"), (57, 2, "TOSTADA"), (58, 1, "AGUA")}
            ' Only the first line of each order inserts a level row, so each order gets one
            ' level-1 row, not one per dish.
            If linea.Item2 = 1 Then Assert.True(Ta.EjecutarNonQuery(n, $"INSERT INTO ComandaNiveles (Terminal, NumComanda, Nivel) VALUES (3, {linea.Item1}, 1)"))
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO ComandasLineas (Terminal, Num_Comanda, Linea, LineaMenu, NumCambio, Nivel, Unidades, Descripcion, Pasado, Anulado, HoraAlta, " &
                "MinutosDesdeAltaHastaPasado, IdLineaSubstituta, NumImpresion, EstadoLinea, Nivel_LineaSustituta) " &
                $"VALUES (3, {linea.Item1}, {linea.Item2}, 0, 0, 1, 2, '{linea.Item3}', 0, 0, '2026-03-05 13:30:00', 0, 0, 1, 0, 0)"))
        Next
        ' The adapter is returned so each test can run more SQL on the same connection.
        Return Ta
    End Function

    <Fact>
    Public Sub LaPantallaDelMonitorMuestraLasComandasDeSuBaseDeDatos()
        Arrancar()
        Using monitor As New Cocina.FormMonitorCocina
            monitor.Show()
            ' DoEvents lets the monitor load and lay out its tiles before they are read.
            Application.DoEvents()
            Dim mostradas = ComandasMostradas(monitor)
            ' Num_Comanda is compared as Decimal and sorted, so the order of tiles on screen does
            ' not matter.
            Assert.Equal({57D, 58D}, mostradas.Select(Function(m) m.ComandaMostrada.Num_Comanda).OrderBy(Function(x) x).ToArray())
            ' Each tile draws its order's dishes under its level row.
            Dim textos57 = TextosDeLaFicha(mostradas.Single(Function(m) m.ComandaMostrada.Num_Comanda = 57))
            Assert.Contains("CAFE", textos57)
            Assert.Contains("TOSTADA", textos57)
            ' AGUA belongs to order 58 and must not appear on 57's tile.
            Assert.DoesNotContain("AGUA", textos57)
            Assert.Contains("AGUA", TextosDeLaFicha(mostradas.Single(Function(m) m.ComandaMostrada.Num_Comanda = 58)))
            monitor.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Touches a button of the monitor's tool bar; the screen it opens as a dialog is handed to
    ''' <paramref name="enPantalla"/> once shown, then closed if still open.
    ''' </summary>
    Private Shared Function Pulsar(Of T As Form)(monitor As Form, boton As String, Optional enPantalla As Action(Of T) = Nothing) As Boolean
        ' The flag, the list of box texts and the captured failure are shared between the timer
        ' ticks and the code after the dialog returns.
        Dim Abierta = False
        Dim Mensajes As New List(Of String)
        Dim fallo As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    ' Any visible message box is answered with Boton1 and its text
                                    ' recorded. Mensajes must end empty, so any box fails the
                                    ' test.
                                    Dim m = Application.OpenForms.OfType(Of zMsgBox)().FirstOrDefault(Function(x) x.Visible)
                                    If m IsNot Nothing Then
                                        Mensajes.Add(m.Controls.Find("lblAviso", True).Single().Text)
                                        CType(m.Controls.Find("Boton1", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                    End If
                                    ' Keeps ticking until a visible form of type T appears.
                                    Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                    If f Is Nothing Then Return
                                    ' The timer stops first, so the callback runs only once for
                                    ' the screen.
                                    tm.Stop()
                                    Abierta = True
                                    Try
                                        enPantalla?.Invoke(f)
                                    Catch ex As Exception
                                        ' The failure is captured with its stack and rethrown
                                        ' after the dialog's loop, because an exception inside the
                                        ' tick would not reach the test.
                                        fallo = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                    End Try
                                    ' The screen is closed if the callback left it open, so
                                    ' PerformClick below returns.
                                    If f.Visible Then f.Close()
                                End Sub
            tm.Start()
            ' Items.Find with True also searches drop-down items, and Single requires exactly one
            ' match across all tool strips. PerformClick blocks while the dialog runs under the
            ' timer.
            monitor.Controls.OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.Find(boton, True)).Single().PerformClick()
        End Using
        fallo?.Throw()
        Assert.Empty(Mensajes)
        Return Abierta
    End Function

    <Fact>
    Public Sub ElMensajeAlPersonalSeAbreDesdeElMonitor()
        Arrancar()
        Using monitor As New Cocina.FormMonitorCocina
            monitor.Show()
            Application.DoEvents()
            ' Its orders' staff (ANA, 7) are the ones a message can go to.
            Assert.True(Pulsar(Of Cocina.FormMensajesEmpleadosEnvio)(monitor, "AvisoTPVToolStripButton"))
            monitor.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ElHistoricoMuestraLosPlatosDeUnaComanda()
        Dim Ta = Arrancar()
        Dim n As Integer
        ' The three history tables are cleared, then one order is inserted with one line and one
        ' sub-line. The order's times are built from today's date in yyyy-MM-dd form.
        For Each s In {"DELETE FROM HistoricoComandas", "DELETE FROM HistoricoLineas", "DELETE FROM HistoricoSubLineas",
                         "INSERT INTO HistoricoComandas (NumComandaHistorico, Terminal, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, FechaYHoraPrimeraLinea, FechaYHoraSalida, Tipo_Comanda) " &
                         $"VALUES (1, 3, 57, 4, 12, 'TERRAZA', 'ANA', 2, '{Date.Today:yyyy-MM-dd} 13:30:00', '{Date.Today:yyyy-MM-dd} 13:50:00', 1)",
                         "INSERT INTO HistoricoLineas (NumComandaHistorico, Linea, Nivel, Unidades, Descripcion, Pasado, Anulado, MinutosDesdeAltaHastaPasado) VALUES (1, 1, 1, 2, 'CAFE', 1, 0, 5)",
                         "INSERT INTO HistoricoSubLineas (NumComandaHistorico, Linea, Sublinea, Unidades, Descripcion, TipoSubLinea) VALUES (1, 1, 1, 1, 'SIN AZUCAR', 0)"}
            Assert.True(Ta.EjecutarNonQuery(n, s))
        Next
        Using monitor As New Cocina.FormMonitorCocina
            monitor.Show()
            Application.DoEvents()
            Dim Textos As List(Of String) = Nothing
            Assert.True(Pulsar(Of Cocina.FormHistorico)(monitor, "ToolStripButtonHistorico",
                Sub(f)
                    ' The grid is read inside the callback, while the history screen is still
                    ' open.
                    Textos = TextosDeLaFicha(f, "GridHistorico")
                    ' Calls PerformClick late-bound on the found control; the callback ends with
                    ' the screen closed by its own Salir.
                    CallByName(f.Controls.Find("BtnSalir", True).Single(), "PerformClick", CallType.Method)
                End Sub))
            Assert.Contains("CAFE", Textos)
            ' The sub-line's text must appear in the grid together with its line.
            Assert.Contains("SIN AZUCAR", Textos)
            ' Its Salir leaves the monitor taking touches.
            Assert.True(monitor.Enabled)
            monitor.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UnaImpresoraPorSalonSeGuardaYSeLee()
        Dim Ta = Arrancar()
        Dim n As Integer
        ' The room table is cleared before the printer with code 5 is renamed BARRA.
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM ImpresorasPorSalones"))
        BackOfficeTests.Registro(New DsImpresoras.ImpresorasDataTable, 5)
        Assert.True(Ta.EjecutarNonQuery(n, "UPDATE Impresoras SET Nombre = 'BARRA' WHERE Codigo = 5"))
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM ImpresorasPorSalones_Lineas"))
        ' As the main menu opens it: a line for room 2 on printer 5 (BARRA) saved, then the screen opened again.
        Dim Lineas As List(Of String) = Nothing
        ' Two passes each open a new form: the first saves a line, the second reads it back from
        ' the database.
        For Each paso In {"grabar", "leer"}
            Using frm As New Cocina.FormImpresorasPorSalones
                Dim Grabado As List(Of String) = Nothing
                Dim fallo As Exception = Nothing
                ' AlMostrarse runs the callback once the dialog is shown. Any exception is kept in
                ' fallo and checked after ShowDialog returns.
                BackOfficeTests.AlMostrarse(frm,
                    Sub()
                        Try
                            If paso = "leer" Then
                                Lineas = TextosDeLaFicha(frm, "Grid")
                            Else
                                ' A click into the empty lines grid and Space give a line: its room, printer (its name looked up) and design typed.
                                Dim Vista = frm.Controls.Find("Grid", True).Single().Controls.OfType(Of DataGridView)().Single()
                                ' Space starts a line, then 2 for the room, Tab, 5 for the
                                ' printer, two Tabs, and the design name.
                                BackOfficeTests.Clic(Vista, 50, 100, Keys.Space, "2", Keys.Tab, "5", Keys.Tab, Keys.Tab, "MONDRV.DIS")
                                ' Grabado holds the messages shown when tsbGrabar is pressed.
                                Grabado = FormsBasicosTests.Pulsar(frm, "tsbGrabar")
                            End If
                        Catch ex As Exception
                            fallo = ex
                        End Try
                        ' Cancel is pressed if the form is still visible, so ShowDialog returns on
                        ' both passes.
                        If frm.Visible Then FormsBasicosTests.Pulsar(frm, "tsbCancelar")
                    End Sub)
                frm.ShowDialog()
                Assert.Null(fallo)
                ' Saving must show exactly that one translated message.
                If paso = "grabar" Then Assert.Equal({Traducs.Traducs.Traduc(7849)}, Grabado.ToArray())
            End Using
        Next
        ' The printer appears by its looked-up name BARRA, not by its code 5.
        Assert.Contains("BARRA", Lineas)
        Assert.Contains("MONDRV.DIS", Lineas)
    End Sub

    <Fact>
    Public Sub LaSalidaDePlatosImprimeLaMesaYSusPlatos()
        Dim Ta = Arrancar()
        Dim n As Integer
        ' Order 64/9401, room 3, table 47: its two dishes served.
        For Each s In {"INSERT INTO CabeceraComanda (Terminal, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, Tipo_Comanda, HoraAlta, SuTurno, " &
                       "HoraModificacion, CodEmpleadoApertura, CodEmpleadoUltimoEnvio, NombreEmpleadoUltimoEnvio, IdVending) VALUES (64, 9401, 3, 47, 'K9-SALA', 'ANA', 2, 1, '2026-03-05 13:30:00', 1, '2026-03-05 13:35:00', 7, 7, 'ANA', 0)",
                       "INSERT INTO ComandaNiveles (Terminal, NumComanda, Nivel) VALUES (64, 9401, 1)"}
            Assert.True(Ta.EjecutarNonQuery(n, s))
        Next
        ' Each tuple is line, units and description. Pasado 1 with state Servida marks the dish as
        ' served.
        For Each linea In {(1, 2, "K9 ENSALADA"), (2, 1, "K9 LUBINA")}
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO ComandasLineas (Terminal, Num_Comanda, Linea, LineaMenu, NumCambio, Nivel, Unidades, Descripcion, Pasado, Anulado, HoraAlta, " &
                "MinutosDesdeAltaHastaPasado, IdLineaSubstituta, NumImpresion, EstadoLinea, Nivel_LineaSustituta) " &
                $"VALUES (64, 9401, {linea.Item1}, 0, 0, 1, {linea.Item2}, '{linea.Item3}', 1, 0, '2026-03-05 13:30:00', 5, 0, 0, {CInt(ClsMonitorCocina.EstadoLinea.Servida)}, 0)"))
        Next
        ' Printer 7, a POS for .NET printer of the stand-in, and room 3's line: printer 7 with design MONMAT01.dis.
        BackOfficeTests.Registro(New DsImpresoras.ImpresorasDataTable, 7)
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM ImpresorasPorSalones_Lineas"))
        ' Both statements are parameterised: @Nombre fills the printer's name, its identifier and
        ' the room line's description.
        For Each Orden In {"UPDATE Impresoras SET Nombre = @Nombre, PFN_Tipo = @Tipo, PFN_Identificador = @Nombre WHERE Codigo = 7",
                           "INSERT INTO ImpresorasPorSalones_Lineas (Codigo, Linea, Salon, Impresora, Descripcion, Disenyo) VALUES (1, 1, 3, 7, @Nombre, 'MONMAT01.dis')"}
            Using Cmd As New SqlClient.SqlCommand(Orden, Ta.Conexion())
                Cmd.Parameters.AddWithValue("@Nombre", "K9 COCINA")
                Cmd.Parameters.AddWithValue("@Tipo", CInt(Perifericos.PosForNet.TipoDispositivo.Impresora))
                ' Ta.Conexion() is opened only if it is not already open.
                If Cmd.Connection.State <> ConnectionState.Open Then Cmd.Connection.Open()
                ' Each statement must change exactly one row.
                Assert.Equal(1, Cmd.ExecuteNonQuery())
            End Using
        Next
        ' The design as the ticket designer saves it: its sections (header, level, lines, footer), the
        ' header's text with the table and the room, each line's units and description.
        Dim Secciones = New zDsConfiguracionDisenyo().Seccion
        ' Section codes 1, 11 and 21 are the ones the elements below refer to through zCodSeccion.
        For Each sec In {(1, 3, "Cabecera"), (31, 7, "Niveles"), (11, 5, "Lineas"), (21, 2, "Cabecera")}
            Secciones.AddSeccionRow(sec.Item1, sec.Item3, sec.Item2, sec.Item3, 0, 0, 0, 0, 0, 1, 0, "", "", "", True)
        Next
        Dim Elementos As New List(Of zIImpresionElementos)
        ' Each tuple is section, column, text, table, field and format. The bounds rectangle takes
        ' the column as X and the text length as width: "@NombreSalon" starts at column 8 and is
        ' 12 wide.
        For Each e In {(1, 0, "MESA", "", "", ""), (1, 5, "@NumeroReferencia", "Cabecera", "NumeroReferencia", ",3:0"), (1, 8, "@NombreSalon", "Cabecera", "NombreSalon", ",10"),
                       (11, 0, "@Unidades", "Lineas", "Unidades", ",2:0"), (11, 2, "@Descripcion", "Lineas", "Descripcion", ",20"), (21, 0, "FIN", "", "", "")}
            Elementos.Add(New ElementoDisenyo With {.zCodSeccion = e.Item1, .zTexto = e.Item3, .zKeyTablaAsociada = e.Item4, .zKeyCampoAsociado = e.Item5,
                          .zFormatoTextoAsociado = e.Item6, .zBordes = New Drawing.Rectangle(e.Item2, 0, e.Item3.Length, 0)})
        Next
        ' The design is built on a serial paper 40 wide.
        Dim Disenyo = zClsImpresion.DisenyoDesdeListaElementos(Elementos, Secciones, New zModImpresionDeclaracions.PapelesDefinidos.Papel("PapelSerie", New Drawing.Size(40, 0)))
        Disenyo.OpSerie = New zClsImpresion.OpcionesSerie
        ' Saved under the name the room line points at, so the print finds this design.
        zClsImpresion.GuardarDisenyo(zClsAplicacion.Rutas.Disenyos & "\MONMAT01.dis", Disenyo)
        Dim impresora As New Microsoft.PointOfService.PosPrinter()
        ' The printer name is registered with a factory that returns this very PosPrinter. Its
        ' Received bytes are read after the print.
        Microsoft.PointOfService.PosExplorer.Register("K9 COCINA", Function() impresora)
        Try
            ' Salida Platos on the order's tile, from the kitchen's screen.
            Using monitor As New Cocina.FormMonitorCocina
                monitor.Show()
                Application.DoEvents()
                ' The tile for order 9401 is selected before the send button is pressed.
                ComandasMostradas(monitor).Single(Function(m) m.ComandaMostrada.Num_Comanda = 9401).SeleccionarComanda()
                CType(monitor.Controls.Find("TellaNoBotonEnviarPasado", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                monitor.Close()
            End Using
            ' The printer gets the header with the table, each dish with its units, and the footer.
            Dim Impreso = Text.Encoding.ASCII.GetString(impresora.Received).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim()).Where(Function(l) l <> "")
            ' The units come before each dish: 2 for the salad, 1 for the sea bass.
            Assert.Equal({"MESA 47 K9-SALA", "2 K9 ENSALADA", "1 K9 LUBINA", "FIN"}, Impreso.ToArray())
        Finally
            ' Unregistering and clearing the room lines in Finally keep them from reaching other
            ' tests.
            Microsoft.PointOfService.PosExplorer.Unregister("K9 COCINA")
            Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM ImpresorasPorSalones_Lineas"))
        End Try
    End Sub

    <Fact>
    Public Sub ElDisenyadorDeImpresionGuardaUnDisenyo()
        Arrancar()
        ' The rest of the main menu's start, and the design configuration the kitchen ships, in its data folder.
        zModImpresionDeclaracions.SetDisenyosdelaAplicacion = New ClsSelectorDisenyosCocina
        ' The configuration file shipped beside the tests is copied, overwriting, to the path the
        ' MONDRV mask resolves to.
        IO.File.Copy(IO.Path.Combine(AppContext.BaseDirectory, "DatosGen", "MONDRV.cds"),
                     zModImpresionDeclaracions.RutaFicheroCDS(zModImpresionDeclaracions.enumMascaraNombreDisenyo.MONDRV), True)
        Dim Fichero = zModImpresionDeclaracions.PathDeNombreDisenyo("MONDRV47")
        ' The target is deleted first, so the load at the end reads only what this run saved.
        IO.File.Delete(Fichero)
        Dim Mensajes As New List(Of String)
        ' Campos queues field names for the chooser, and Eligiendo marks a pick still in progress.
        ' Both are shared between ticks and the posted actions.
        Dim Campos As New Queue(Of String)
        Dim Copias = ""
        Dim fallo As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim Abierto = False
        Dim Eligiendo = False
        Using tm As New Timer With {.Interval = 100}, menu As New Cocina.FormMenuGeneral
            AddHandler tm.Tick,
                Sub()
                    Dim m = Application.OpenForms.OfType(Of zMsgBox)().FirstOrDefault(Function(x) x.Visible)
                    If m IsNot Nothing Then
                        Mensajes.Add(m.Controls.Find("lblAviso", True).Single().Text)
                        CType(m.Controls.Find("Boton1", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                    End If
                    ' The field chooser: the field asked for, chosen and inserted (a message it shows is answered at the next tick,
                    ' and a chooser left open after it is closed).
                    Dim c = Application.OpenForms.OfType(Of FormCampoAsociado)().FirstOrDefault(Function(x) x.Visible)
                    ' A chooser left open is closed once nothing is queued, no pick is running and
                    ' a message has already been answered.
                    If c IsNot Nothing AndAlso Campos.Count = 0 AndAlso Not Eligiendo AndAlso Mensajes.Count > 0 Then c.Close()
                    If c IsNot Nothing AndAlso Campos.Count > 0 Then
                        Dim Campo = Campos.Dequeue()
                        Eligiendo = True
                        ' BeginInvoke posts the pick to run later on the chooser's thread. The
                        ' tick returns, and the chooser's own modal loop runs the pick.
                        c.BeginInvoke(New Action(
                            Sub()
                                Dim Rejilla = CType(c.Controls.Find("CamposAsociadosUltraGrid", True).Single(), Infragistics.Win.UltraWinGrid.UltraGrid)
                                ' The grid row whose KeyCampo matches the queued name must be
                                ' unique.
                                Dim Fila = Rejilla.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow)().Single(Function(r) CStr(r.Cells("KeyCampo").Value) = Campo)
                                ' A touch on its row: that row alone is selected and active (its list's position follows).
                                Rejilla.ActiveRow = Fila
                                Rejilla.Selected.Rows.Clear()
                                Fila.Selected = True
                                CType(c.Controls.Find("ButtonInsertar", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                Eligiendo = False
                            End Sub))
                    End If
                    ' Saving it: its name's suffix.
                    Dim g = Application.OpenForms.OfType(Of FormGuardarCargarDisenyoImpresion)().FirstOrDefault(Function(x) x.Visible)
                    If g IsNot Nothing Then
                        ' Suffix 47 makes the saved name MONDRV47, the file checked at the end.
                        CallByName(g.Controls.Find("TellaNoEditorTextoSufijo", True).Single(), "Value", CallType.Let, "47")
                        CallByName(g.Controls.Find("ZBotonAceptar", True).Single(), "PerformClick", CallType.Method)
                    End If
                    Dim d = Application.OpenForms.OfType(Of FormDisenyoTickets)().FirstOrDefault(Function(x) x.Visible)
                    ' Abierto makes the designer's steps run only once.
                    If d Is Nothing OrElse Abierto Then Return
                    Abierto = True
                    d.BeginInvoke(New Action(
                        Sub()
                            Try
                                Copias = d.Controls.Find("CopiasTextBox", True).Single().Text
                                ' A header text, then the lines' units and description.
                                Dim Cabecera = d.Controls.Find("PanelTextoCabecera", True).Single().Controls.Find("Filas", True).Single().Controls(0)
                                For i = 0 To 3
                                    ' "MESA"(i) is the i-th character, so the four header cells
                                    ' get M, E, S and A.
                                    Cabecera.Controls(i).Text = "MESA"(i)
                                Next
                                Dim Lineas = d.Controls.Find("PanelTextoLineas", True).Single().Controls.Find("Filas", True).Single().Controls(0)
                                ' Cells 0 and 6 of the first lines row receive the Unidades and
                                ' Descripcion fields.
                                For Each x In {(0, "Unidades"), (6, "Descripcion")}
                                    ' A touch on its cell.
                                    GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Lineas.Controls(x.Item1), {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                                    ' The name is queued before AsignarCampo is clicked, because
                                    ' that click opens the chooser the timer serves from the
                                    ' queue.
                                    Campos.Enqueue(x.Item2)
                                    Lineas.Controls(x.Item1).ContextMenuStrip.Items("AsignarCampo").PerformClick()
                                Next
                                CType(d.Controls.Find("ZBotonGuardar", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                            Catch ex As Exception
                                fallo = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                            End Try
                            ' Salir is pressed after success or failure, so the designer closes
                            ' and the menu item's click returns.
                            CType(d.Controls.Find("ZBotonSalir", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                        End Sub))
                End Sub
            tm.Start()
            ' Its menu's item (Mono's Find looks into no submenu).
            Dim Items As Func(Of ToolStripItemCollection, IEnumerable(Of ToolStripItem)) =
                Function(c) c.Cast(Of ToolStripItem)().SelectMany(Function(x) If(TypeOf x Is ToolStripMenuItem, {x}.Concat(Items(CType(x, ToolStripMenuItem).DropDownItems)), {x}))
            Items(CType(menu.Controls.Find("MenuLateral", True).Single(), MenuStrip).Items).Single(Function(x) x.Name = "DiseñoDeImpresiónDriverToolStripMenuItem").PerformClick()
        End Using
        fallo?.Throw()
        Assert.True(Abierto)
        ' The copies field must read 1 when the designer opens.
        Assert.Equal("1", Copias)
        ' Read back: the header's text, the lines' fields.
        Dim Disenyo = zClsImpresion.CargarDisenyoDesdeXML(Fichero)
        ' The four letters typed into separate cells come back as one header element with the text
        ' MESA.
        Assert.Equal({"MESA"}, Disenyo.ListaElementos()(1).Select(Function(e) e.zTexto).ToArray())
        Assert.Equal({"Lineas.Unidades", "Lineas.Descripcion"}, Disenyo.ListaElementos()(11).Select(Function(e) e.zKeyTablaAsociada & "." & e.zKeyCampoAsociado).ToArray())
        ' Exactly one message, that translation, must have been shown during the whole flow.
        Assert.Equal({Traducs.Traducs.Traduc(11503)}, Mensajes)
    End Sub

    <Fact>
    Public Sub LosNivelesQueFaltanSeRehacenSinTocarLosDemas()
        Dim Ta = Arrancar()
        Dim n As Integer
        ' Level 8 has its own colour and level 9 is gone; the next start brings back only level 9.
        Assert.True(Ta.EjecutarNonQuery(n, "UPDATE NivelPlatos SET ColorFondo = 255 WHERE Codigo = 8"))
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM NivelPlatos WHERE Codigo = 9"))
        ClsDatosMinimos.CrearDatosMinimos()
        ' With level 9 recreated the table holds 9 levels again, and level 8 keeps colour 255
        ' rather than being reset.
        Assert.Equal(9, CInt(Ta.EjecutarEscalar("SELECT COUNT(*) FROM NivelPlatos")))
        Assert.Equal(255, CInt(Ta.EjecutarEscalar("SELECT ColorFondo FROM NivelPlatos WHERE Codigo = 8")))
    End Sub

End Class
