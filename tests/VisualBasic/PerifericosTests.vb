Imports System.Data
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Threading
Imports Microsoft.PointOfService
Imports Perifericos
Imports Xunit

''' <summary>
''' The jobs the hardware layer gives the point of sale, through its own selectors and classes:
''' devices are the POS for .NET stand-ins (stubs/PointOfService) registered with its explorer, and
''' a scale behind its ScaleConnector program talked to over a loopback socket.
''' </summary>
Public Class PerifericosTests

    ''' <summary>
    ''' Builds a one-row table named Impresoras holding the device type and identifier the hardware
    ''' selectors read, plus any extra string columns the tested selector expects. The row is
    ''' returned still attached to its table, so a caller can set extra fields before passing it on.
    ''' </summary>
    Private Shared Function FilaDispositivo(tipo As PosForNet.TipoDispositivo, identificador As String, ParamArray columnas() As String) As DataRow
        Dim t As New DataTable("Impresoras")
        t.Columns.Add("PFN_Tipo", GetType(Integer))
        t.Columns.Add("PFN_Identificador", GetType(String))
        For Each c In columnas
            t.Columns.Add(c, GetType(String))
        Next
        ' Each extra column is first given an empty string, so the columns a test does not set
        ' hold text rather than DBNull.
        Dim r = t.NewRow()
        r("PFN_Tipo") = CInt(tipo)
        r("PFN_Identificador") = identificador
        For Each c In columnas
            r(c) = ""
        Next
        ' Adding the row to its table is what lets the returned row be read and written by column
        ' name afterwards.
        t.Rows.Add(r)
        Return r
    End Function

    <Fact>
    Public Sub UnTicketLlegaALaImpresoraTalCual()
        ' The stub printer is created here and handed out by the registered factory, so the test
        ' can read exactly the bytes the selector sent it.
        Dim impresora As New PosPrinter()
        ' This name must match PFN_Identificador in the device row, or the selector would not find
        ' this stub.
        PosExplorer.Register("PRUEBA TICKETS", Function() impresora)
        Try
            Dim fila = FilaDispositivo(PosForNet.TipoDispositivo.Impresora, "PRUEBA TICKETS", "Asignacion", "Ancho_Caracteres")
            ' A width of 32 characters is wider than either text line (19 characters at most), so
            ' nothing here is wrapped or cut.
            fila("Ancho_Caracteres") = "32"

            Dim ticket As New StringBuilderImpresion()
            ticket.AppendCaracterControl(Chr(27) & "@")
            ticket.AppendTexto("TICKET 0001")
            ticket.AppendLine()
            ticket.AppendTexto("PAN            1,20")
            ticket.AppendLine()

            ' The zero asserted next is the success result; the bytes received are checked
            ' separately.
            Dim resultado = HAL_SelectorPrnMatrix.Imprimir(fila, ticket, New IdenticadorDispositivo(), False)

            Assert.Equal(0, resultado)
            ' The ESC @ control sequence comes first and unchanged, and each AppendLine arrives as
            ' Environment.NewLine, all as ASCII bytes.
            Dim esperado = Encoding.ASCII.GetBytes(Chr(27) & "@TICKET 0001" & Environment.NewLine & "PAN            1,20" & Environment.NewLine)
            Assert.Equal(esperado, impresora.Received)
        Finally
            ' Unregistering in Finally keeps a failed assertion from leaving the name bound to
            ' this stub for later tests.
            PosExplorer.Unregister("PRUEBA TICKETS")
        End Try
    End Sub

    <Fact>
    Public Sub LaBalanzaDibalPesaElArticuloPorTcp()
        ' The scale behind ScaleConnector: answers each '#'-framed command on a loopback socket.
        ' Weight 1.250 kg, stable, no tare; amount 3.000.
        Dim respuestas As New Dictionary(Of String, String) From {
            {"SU", "1#kg#"}, {"SC", "1#" & zMetrologia.Moneda & "#"}, {"SD", "1#2#"},
            {"WG", "1#1250#"}, {"WD", "1#1250#1#0#"}, {"IG", "1#3000#"}}
        ' This list is filled by the socket thread and read by the test thread, so both take a
        ' SyncLock on it.
        Dim recibidos As New List(Of String)
        ' Port 0 lets the system pick a free loopback port, which is read back on the next lines
        ' and written into the scale's route.
        Dim servidor As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        servidor.Start()
        Dim puerto = CType(servidor.LocalEndpoint, Net.IPEndPoint).Port
        Dim balanza As New Thread(
            Sub()
                ' Only one client is accepted, so the scale class must keep a single connection
                ' for the whole sale.
                Using cliente = servidor.AcceptTcpClient(), flujo = cliente.GetStream()
                    ' If no command arrives within 10 seconds, Read throws and the background
                    ' thread ends rather than blocking forever.
                    flujo.ReadTimeout = 10000
                    Dim buf(4095) As Byte
                    Do
                        ' Each Read is taken as one whole command, so the client is expected to
                        ' send one framed command and wait for its answer before the next.
                        Dim n = flujo.Read(buf, 0, buf.Length)
                        ' Zero bytes read means the client closed the connection.
                        If n <= 0 Then Exit Do
                        Dim orden = Encoding.UTF8.GetString(buf, 0, n)
                        SyncLock recibidos
                            recibidos.Add(orden)
                        End SyncLock
                        Dim campos = orden.Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
                        Dim respuesta As String = Nothing
                        ' The first non-empty field is the command code. For example,
                        ' "#IS#W#2400#0#0#PAN#" splits into IS, W, 2400, 0, 0, PAN; IS has no
                        ' canned answer, so the reply is "1#0#".
                        If Not respuestas.TryGetValue(campos(0), respuesta) Then respuesta = "1#0#"
                        Dim salida = Encoding.UTF8.GetBytes(respuesta)
                        flujo.Write(salida, 0, salida.Length)
                    Loop
                End Using
            End Sub) With {.IsBackground = True}
        ' The scale thread is listening before DameBalanza connects, so the connection never finds
        ' the port closed.
        balanza.Start()

        ' ScaleConnector itself: a program of that name found at the configured path and started.
        Dim dir = Path.Combine(Path.GetTempPath(), "dibal" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim conector = Path.Combine(dir, "ScaleConnector")
        File.WriteAllText(conector, "#!/bin/sh" & vbLf & "sleep 10" & vbLf)
        Process.Start("chmod", "+x " & conector).WaitForExit()
        Try
            Dim t As New DataTable("Balanzas")
            For Each c In {"Tipo_Balanza_Enlazada", "Puerto_Epelsa", "Ruta_Ipesa", "AvisarPeso1kg"}
                t.Columns.Add(c, GetType(String))
            Next
            ' Type 6 selects the Dibal ScaleConnector scale, and Ruta_Ipesa carries the program
            ' path, host and port separated by semicolons.
            Dim fila = t.Rows.Add("6", "", $"{conector};127.0.0.1;{puerto}", "False")

            Using escala = HAL_SelectorBalanza.DameBalanza(True, fila)
                Assert.IsType(Of HAL_BalanzaDibalScaleConnector)(escala)
                ' peso goes in as 1 and is passed by reference; it comes back as the weighed
                ' quantity.
                Dim peso As Decimal = 1, tara As Decimal, taraPrefijada As Boolean, importe As Decimal, hePesado As Boolean
                ' The price 2.4 reaches the scale as 2400 in the IS command, which is the text the
                ' assertion below looks for among the received commands.
                Dim ok = escala.VenderPLU(1, True, "PAN", 2.4D, False, peso, tara, taraPrefijada, importe, hePesado, False)

                Assert.True(ok)
                Assert.True(hePesado)
                ' The WD answer's weight field, 1250, is read as thousandths of a kilogram, giving
                ' 1.25; its tare field, 0, gives the zero tare.
                Assert.Equal(1.25D, peso)
                Assert.Equal(0D, tara)
                ' The IG answer, 3000, is read the same way, giving an amount of 3.
                Assert.Equal(3D, importe)
                SyncLock recibidos
                    Assert.Contains("#IS#W#2400#0#0#PAN#", recibidos)
                End SyncLock
            End Using
        Finally
            ' Stopping the listener comes first, so the scale thread cannot accept another client.
            servidor.Stop()
            Try
                ' A failed delete is ignored, so cleanup of the folder can never fail the test.
                Directory.Delete(dir, True)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same loopback scale as the weighed test, but the item is sold by units: the second argument
    ''' is False and unidades goes in as 2.
    ''' </summary>
    <Fact>
    Public Sub UnArticuloUnitarioEnLaBalanzaDibalTomaLasUnidadesYElImporteDeLaBalanza()
        ' The clerk sets 3 units on the scale for an item sent with 2; the scale prices them at 4.500.
        Dim respuestas As New Dictionary(Of String, String) From {
            {"SU", "1#kg#"}, {"SC", "1#" & zMetrologia.Moneda & "#"}, {"SD", "1#2#"},
            {"WG", "1#3000#"}, {"IG", "1#4500#"}}
        Dim servidor As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        servidor.Start()
        Dim puerto = CType(servidor.LocalEndpoint, Net.IPEndPoint).Port
        Dim balanza As New Thread(
            Sub()
                Using cliente = servidor.AcceptTcpClient(), flujo = cliente.GetStream()
                    flujo.ReadTimeout = 10000
                    Dim buf(4095) As Byte
                    Do
                        Dim n = flujo.Read(buf, 0, buf.Length)
                        If n <= 0 Then Exit Do
                        Dim campos = Encoding.UTF8.GetString(buf, 0, n).Split({"#"c}, StringSplitOptions.RemoveEmptyEntries)
                        Dim respuesta As String = Nothing
                        ' Unlike the weighed test, this one keeps no record of the commands
                        ' received, because only the returned units and amount are checked.
                        If Not respuestas.TryGetValue(campos(0), respuesta) Then respuesta = "1#0#"
                        Dim salida = Encoding.UTF8.GetBytes(respuesta)
                        flujo.Write(salida, 0, salida.Length)
                    Loop
                End Using
            End Sub) With {.IsBackground = True}
        balanza.Start()

        Dim dir = Path.Combine(Path.GetTempPath(), "dibal" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim conector = Path.Combine(dir, "ScaleConnector")
        File.WriteAllText(conector, "#!/bin/sh" & vbLf & "sleep 10" & vbLf)
        Process.Start("chmod", "+x " & conector).WaitForExit()
        Try
            Dim t As New DataTable("Balanzas")
            For Each c In {"Tipo_Balanza_Enlazada", "Puerto_Epelsa", "Ruta_Ipesa", "AvisarPeso1kg"}
                t.Columns.Add(c, GetType(String))
            Next
            ' The row has the same type 6 and path;host;port layout as in the weighed test.
            Using escala = HAL_SelectorBalanza.DameBalanza(True, t.Rows.Add("6", "", $"{conector};127.0.0.1;{puerto}", "False"))
                Dim unidades As Decimal = 2, tara As Decimal, taraPrefijada As Boolean, importe As Decimal, hePesado As Boolean
                Assert.True(escala.VenderPLU(1, False, "PAN", 1.5D, False, unidades, tara, taraPrefijada, importe, hePesado, False))

                ' The WG answer, 3000, replaces the 2 units sent and becomes 3, so the scale's
                ' count wins.
                Assert.Equal(3D, unidades)
                ' The IG answer, 4500, gives the amount 4.5, taken from the scale rather than
                ' worked out as 3 × 1.5 by the till.
                Assert.Equal(4.5D, importe)
            End Using
        Finally
            servidor.Stop()
            Try
                Directory.Delete(dir, True)
            Catch
            End Try
        End Try
    End Sub

    <Fact>
    Public Sub UnaRecaudacionConFondoPrioritarioDejaEnElAlmacenLoQueNoRecauda()
        ' 80 in the storage, 60 kept as the priority float: one 20 note goes, the 5 notes all stay.
        ' In MantenerEnAlmacen the count is what stays in the storage.
        Dim conjunto As New ClsConjuntoDinero(2)
        ' AddDecimal returns each new denomination, so its storage count and stacker action can be
        ' set and then read back.
        Dim billete20 = conjunto.AddDecimal(20D), billete5 = conjunto.AddDecimal(5D)
        ' The storage holds 2 × 20 + 8 × 5 = 80.
        billete20.Pagable = True : billete20.TotalAlmacenUds = 2
        billete5.Pagable = True : billete5.TotalAlmacenUds = 8
        conjunto.CalcularEnvioStacker_ReposicionAlmacen(ClsConjuntoDinero.TipoRecaudacion.FondoCaja,
                                                        ClsConjuntoDinero.ModoRecaudacion.MantenerEnAlmacen, True, 60D)

        ' One 20 note stays; 1 × 20 + 8 × 5 = 60, the priority float, so the other 20 note is the
        ' only money collected.
        Assert.Equal(1, billete20.AccionStackerUds)
        Assert.Equal(8, billete5.AccionStackerUds)
    End Sub

    <Fact>
    Public Sub ElCambioDevueltoTrasUnCobroSeCuentaDesdeCero()
        ' 500 taken in, then 200 given back: the dispense is -200, not measured from the intake.
        Dim mensajes As New PayDeskServerMessage()
        ' A BlockingCollection lets the test wait, with a timeout, for events raised on whichever
        ' thread the message reader uses.
        Dim pasos As New System.Collections.Concurrent.BlockingCollection(Of Integer)
        AddHandler mensajes.onInventoryChangeOneDenom, Sub(v) pasos.Add(v)
        mensajes.LeerMensajeJSON("{""status"":{""status"":""MSG230"",""amount_cash"":500}}")
        mensajes.LeerMensajeJSON("{""status"":{""status"":""MSG236"",""amount_cash_dispense"":200}}")
        Dim v1, v2 As Integer
        ' Each TryTake waits up to 5 seconds, so a missing event fails the test instead of hanging
        ' it.
        Assert.True(pasos.TryTake(v1, 5000) AndAlso pasos.TryTake(v2, 5000))
        ' The two values are sorted before comparing because their arrival order is not checked;
        ' the dispense must arrive as -200.
        Assert.Equal({-200, 500}, {v1, v2}.OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub LaBalanzaDibalPosForNetPesaYDaElImporte()
        Dim plato As New Scale()
        ' The stub platter reports 1250, which the scale class turns into the 1.25 asserted below.
        plato.PutWeight(1250)
        ' Its settings, as the till's metrology has them: 3 decimals of tare and weight, 2 of money.
        plato.DirectIOAnswers(220) = New DirectIOData(3, Nothing)
        plato.DirectIOAnswers(221) = New DirectIOData(3, Nothing)
        plato.DirectIOAnswers(272) = New DirectIOData(0, 2)
        PosExplorer.Register("DIBAL SCALE", Function() plato)
        Try
            Dim fila = FilaDispositivo(PosForNet.TipoDispositivo.Balanza, "DIBAL SCALE", "Tipo_Balanza_Enlazada", "AvisarPeso1kg")
            fila("Tipo_Balanza_Enlazada") = "2"
            fila("AvisarPeso1kg") = "False"

            ' Type 2 in Tipo_Balanza_Enlazada is what makes the selector return the POS for .NET
            ' Dibal class.
            Dim escala = HAL_SelectorBalanza.DameBalanza(True, fila)
            Assert.IsType(Of HAL_BalanzaPosForNet_DIBAL)(escala)
            Dim peso As Decimal = 1, tara As Decimal, taraPrefijada As Boolean, importe As Decimal, hePesado As Boolean
            Assert.True(escala.VenderPLU(1, True, "PAN", 2.35D, False, peso, tara, taraPrefijada, importe, hePesado, False))

            Assert.True(hePesado)
            Assert.Equal(1.25D, peso)
            ' 1.25 × 2.35 = 2.9375, so the amount is the exact product, not rounded to the 2 money
            ' decimals.
            Assert.Equal(2.9375D, importe)
            ' The item's description is sent to the scale as its text.
            Assert.Equal("PAN", plato.LastText)
        Finally
            PosExplorer.Unregister("DIBAL SCALE")
        End Try
    End Sub

    <Fact>
    Public Sub ElCajonAutomaticoCobraYDevuelveElCambio()
        ' Cents: coins 0.10 to 2.00, notes 5, 10, 20 (no 20 € note in it yet).
        Dim maquina As New CashChanger({
            New CashCount(CashCountType.Coin, 10, 20), New CashCount(CashCountType.Coin, 20, 20),
            New CashCount(CashCountType.Coin, 50, 20), New CashCount(CashCountType.Coin, 100, 20),
            New CashCount(CashCountType.Coin, 200, 20), New CashCount(CashCountType.Bill, 500, 5),
            New CashCount(CashCountType.Bill, 1000, 5), New CashCount(CashCountType.Bill, 2000, 0)})
        ' The stub CashChanger is passed in directly, so no explorer registration is needed.
        Dim cajon As New HAL_CajonAutomaticoPosForNet(2, Nothing, Nothing, maquina)
        ' The creation error is the assertion's message, so a drawer that failed to open says why.
        Assert.True(cajon.Activo, cajon.ErrorCreacionDispositivo)

        ' The customer puts a 20 € note in once the machine is taking cash.
        Dim cliente As New Thread(
            Sub()
                Dim limite = Date.Now.AddSeconds(30)
                ' The customer thread waits up to 30 seconds for the machine to start taking
                ' deposits before inserting.
                While maquina.DepositStatus <> CInt(CashDepositStatus.Start) AndAlso Date.Now < limite
                    Thread.Sleep(10)
                End While
                Try
                    ' 2000 cents is the 20 € note. If Insert throws, the collection is cancelled
                    ' so CobroAutomatico returns instead of waiting.
                    maquina.Insert(2000)
                Catch
                    cajon.CobroAutomaticoCancelar()
                End Try
            End Sub) With {.IsBackground = True}
        cliente.Start()

        Dim entrado, cambio As Decimal, cancelado As Boolean
        ' This blocks until the deposit is done; an empty string means the collection succeeded.
        Dim errorCobro = cajon.CobroAutomatico(12.4D, entrado, cambio, cancelado)

        Assert.Equal("", errorCobro)
        Assert.False(cancelado)
        Assert.Equal(20D, entrado)
        ' 20 taken in minus 12.4 owed gives 7.6 change.
        Assert.Equal(7.6D, cambio)

        Dim pagado, restante, quebranto, anyadidos As Decimal
        Dim errorPago = cajon.PagoDirectoControlado(cambio, pagado, restante, quebranto, anyadidos,
                                                    mOrigen:=HAL_CajonAutomatico.OrigenTransaccion.CambioDelCobroEfectivo)

        Assert.Equal("", errorPago)
        Assert.Equal(7.6D, pagado)
        Assert.Equal(0D, restante)
        ' 7.60 is paid as 500 + 200 + 50 + 10 cents, one of each, largest first.
        Assert.Equal({"500x1", "200x1", "50x1", "10x1"},
                     maquina.Dispensed.Select(Function(c) $"{c.NominalValue}x{c.Count}").ToArray())
    End Sub

    <Fact>
    Public Sub UnCobroDeCeroSeRechazaConUnErrorQueNoEstaVacio()
        ' The guard returns Traduc(4021) as its error; callers read "" as a cobro done, so the text
        ' of a declared key must never be empty.
        Dim cajon As New HAL_CajonAutomaticoPosForNet(2, Nothing, Nothing, New CashChanger({New CashCount(CashCountType.Coin, 100, 5)}))
        Dim entrado, cambio As Decimal, cancelado As Boolean
        ' No cash may be taken in for a zero amount; the error must equal T4021 exactly.
        Assert.Equal("T4021", cajon.CobroAutomatico(0D, entrado, cambio, cancelado))
        Assert.Equal(0D, entrado)
    End Sub

    <Fact>
    Public Sub UnPagoPorEncimaDelLimiteAntirroboSeRechazaConSuMensaje()
        Dim t As New DataTable()
        t.Columns.Add("ModoCobro", GetType(Integer))
        t.Columns.Add("LimiteAntirroboPago", GetType(Decimal))
        ' The row's LimiteAntirroboPago of 5 caps a single payment, so the payment of 10 below is
        ' refused before anything is paid out.
        Dim cajon As New HAL_CajonAutomaticoPosForNet(2, t.Rows.Add(0, 5D), Nothing, New CashChanger({New CashCount(CashCountType.Bill, 1000, 5)}))
        Dim pagado, restante, quebranto, anyadidos As Decimal
        Assert.Equal("T17500", cajon.PagoDirectoControlado(10D, pagado, restante, quebranto, anyadidos))
        Assert.Equal(0D, pagado)
    End Sub

    <Fact>
    Public Sub UnPagoDesglosadoCuentaSoloLoQueSaleDelCajon()
        Dim maquina As New CashChanger({New CashCount(CashCountType.Coin, 100, 20), New CashCount(CashCountType.Bill, 500, 5)})
        Dim cajon As New HAL_CajonAutomaticoPosForNet(2, Nothing, Nothing, maquina)
        Assert.True(cajon.Activo, cajon.ErrorCreacionDispositivo)
        ' The caller's variable still holds the change added by an earlier payment.
        Dim pagado, restante, quebranto As Decimal, anyadidos As Decimal = 2D
        ' The breakdown names one 500-cent note, copied from the drawer's money set so the
        ' drawer's own entry is not changed.
        Dim desglose As New List(Of ClsDineroCajonAutomatico) From {cajon.ConjuntoDinero.BuscarMonedaInteger(500).DameDuplicadoParaProceso(1)}
        Assert.Equal("", cajon.PagoDirectoControlado(5D, pagado, restante, quebranto, anyadidos, desglose))
        ' Only the note that left the drawer counts: pagado is 5, and the 2 already in anyadidos
        ' is not added to it.
        Assert.Equal(5D, pagado)
        Assert.Equal(0D, quebranto)
    End Sub

    <Fact>
    Public Sub ElVisorDelClienteMuestraElArticuloYElSubtotal()
        ' A display of 2 rows by 20 characters, matching Caracteres_Display below.
        Dim visor As New LineDisplay(2, 20)
        PosExplorer.Register("PRUEBA VISOR", Function() visor)
        Try
            Dim fila = FilaDispositivo(PosForNet.TipoDispositivo.Display, "PRUEBA VISOR",
                "Asignacion", "Caracteres_Display", "Activar_Display", "Inicializar_Impresora", "Secuencia_Inicio1",
                "Secuencia_Inicio2", "Tipo_Letra_Inicial", "Activar_Color_Rojo", "Cancelar_Color_rojo", "Activar_Negrita",
                "Cancelar_Negrita", "Activar_Letra_Alta", "Cancelar_Letra_Alta", "Activar_Expandida", "Cancelar_Expandida",
                "Impresion_Logo", "Apertura_Cajon", "Corte_Papel", "Activar_SlipPrinter", "Cancelar_SlipPrinter",
                "Liberacion_Papel", "Esp_Cinta_Control", "Cancelar_Display", "Borrar_Display", "Activar_Papel",
                "Salto_Lineas", "Expulsion_Papel_Slip")
            fila("Caracteres_Display") = "20"

            Dim display = HAL_SelectorDisplay.DameDisplay(fila)
            display.EstablecerLiterales("SUBTOTAL", "CAMBIO")
            display.Articulo("PAN", "1,20", "3,50", False, False)

            Assert.IsType(Of HAL_DisplayPosForNet)(display)
            ' Each line is padded to 20 characters: "PAN" (3) + 13 spaces + "1,20" (4), and
            ' "SUBTOTAL" (8) + 8 spaces + "3,50" (4).
            Assert.Equal({"PAN             1,20", "SUBTOTAL        3,50"}, visor.Text)
        Finally
            PosExplorer.Unregister("PRUEBA VISOR")
        End Try
    End Sub

    ''' <summary>
    ''' The cash application behind a folder: it recreates its heartbeat whenever the till deletes
    ''' it, and answers no request (it has stopped).
    ''' </summary>
    Private Shared Function CarpetaDeAplicacionDeCaja() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "caja" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim latido = Path.Combine(dir, "Heartbeat.json")
        ' The heartbeat is written Base64-encoded, and the same content is rewritten each time the
        ' file is recreated.
        Dim contenido = Convert.ToBase64String(Encoding.UTF8.GetBytes("{""IsOK"":true}"))
        File.WriteAllText(latido, contenido)
        Dim fin = Date.Now.AddMinutes(2)
        ' The thread checks every 20 ms and ends after two minutes or once the folder is deleted,
        ' so the test's cleanup also stops it.
        Call New Thread(Sub()
                            While Date.Now < fin AndAlso Directory.Exists(dir)
                                If Not File.Exists(latido) Then File.WriteAllText(latido, contenido)
                                Thread.Sleep(20)
                            End While
                        End Sub) With {.IsBackground = True}.Start()
        Return dir
    End Function

    ''' <summary>Runs accion on its own thread; False if it has not ended within segundos.</summary>
    Private Shared Function TerminaEn(segundos As Integer, accion As Action) As Boolean
        ' A background thread does not keep the test process alive if the action never returns.
        Dim hilo As New Thread(Sub() accion()) With {.IsBackground = True}
        hilo.Start()
        ' Join returns False when the time runs out, while the action may still be running.
        Return hilo.Join(segundos * 1000)
    End Function

    <Fact>
    Public Sub UnCajonQueHablaPorFicherosNoEsperaSiempreAUnaAplicacionParada()
        Dim dir = CarpetaDeAplicacionDeCaja()
        Try
            Dim t As New DataTable()
            t.Columns.Add("ImaCashDirectorio", GetType(String))
            Dim fila = t.Rows.Add(dir)
            ' Both drawers share the one folder, so leftover request files are removed between
            ' them further down.
            Dim cajones As HAL_CajonAutomatico() = {New HAL_CajonImaCash(2, fila, Nothing), New HAL_CajonCashLink(2, fila, Nothing)}
            For Each cajon In cajones
                Assert.True(cajon.Activo, cajon.ErrorCreacionDispositivo)
                ' Its limit on a request, shortened so the test does not wait five minutes.
                Dim limite = cajon.GetType().GetField("OperationTimeout", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' Asserting the field exists makes a missing field fail here rather than as a null
                ' reference on the next line.
                Assert.NotNull(limite)
                limite.SetValue(cajon, 500)
                cajon.GetType().GetField("HeartbeatTimeout", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(cajon, 500)

                Dim errorPago As String = Nothing, errorCancelar As String = Nothing
                ' The drawer type's name is the failure message, so a hang says which drawer
                ' waited.
                Assert.True(TerminaEn(30, Sub()
                                              Dim anyadidos As Decimal
                                              errorPago = cajon.PagoDirecto(5D, anyadidos, HAL_CajonAutomatico.OrigenTransaccion.Cobro)
                                              errorCancelar = cajon.EntradaDineroFinalizar(True)
                                          End Sub), cajon.GetType().Name)
                ' With the application answering nothing, the payment must end with an error
                ' instead of waiting forever.
                Assert.NotEqual("", errorPago)
                ' Ending the money intake with cancel set must still succeed after the failed
                ' payment.
                Assert.Equal("", errorCancelar)
                ' The request the application never took is cleared for the next drawer.
                For Each f In Directory.GetFiles(dir, "*.request.json")
                    File.Delete(f)
                Next
                ' Each drawer is disposed before the next is created on the same folder.
                cajon.Dispose()
            Next
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub

End Class
