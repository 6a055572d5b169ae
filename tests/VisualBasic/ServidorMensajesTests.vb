Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Xunit

' ServidorMensajes: a branch's client announces itself to the message server, which relays
' what each side writes to the other.
Public Class ServidorMensajesTests

    ''' <summary>
    ''' Servidor and Cliente are WithEvents fields, so the Handles clauses below follow whichever
    ''' instance a test assigns to them. The handlers fire only for objects stored in these fields,
    ''' not for other objects the tests make.
    ''' </summary>
    Private WithEvents Servidor As ServidorMensajes.ClsServidor
    Private WithEvents Cliente As ServidorMensajes.ClsClienteMensajes
    ''' <summary>
    ''' The handlers may run on socket threads while the test thread reads. Concurrent queues let
    ''' each side hand over values safely, and Esperar takes them out one at a time.
    ''' </summary>
    Private ReadOnly Conectados As New Concurrent.ConcurrentQueue(Of String)
    Private ReadOnly EnServidor As New Concurrent.ConcurrentQueue(Of String)
    Private ReadOnly EnCliente As New Concurrent.ConcurrentQueue(Of String)

    ''' <summary>
    ''' Queues the terminal id the client announced and hands 7 back through the ByRef argument. The
    ''' server keys that connection as 7, which is why the asserts expect a "7:" prefix and send
    ''' with EnviarDatos(7, ...).
    ''' </summary>
    Private Sub Servidor_NuevaConexion(strIDTerminal As String, ByRef IdNuevaConexion As Integer) Handles Servidor.NuevaConexion
        Conectados.Enqueue(strIDTerminal)
        IdNuevaConexion = 7
    End Sub

    ''' <summary>
    ''' Joins id and text with a colon: id 7 and "hola" are queued as "7:hola".
    ''' </summary>
    Private Sub Servidor_DatosRecibidos(IDTerminal As Integer, mensaje As String) Handles Servidor.DatosRecibidos
        EnServidor.Enqueue(IDTerminal & ":" & mensaje)
    End Sub

    Private Sub Cliente_DatosRecibidos(datos As String) Handles Cliente.DatosRecibidos
        EnCliente.Enqueue(datos)
    End Sub

    ''' <summary>
    ''' Polls every 20 ms until an item comes or 30 seconds pass. On timeout it returns Nothing, so
    ''' the Assert.Equal that follows fails instead of hanging.
    ''' </summary>
    Private Shared Function Esperar(cola As Concurrent.ConcurrentQueue(Of String)) As String
        Dim valor As String = Nothing
        Dim limite = Date.Now.AddSeconds(30)
        While Not cola.TryDequeue(valor) AndAlso Date.Now < limite
            Thread.Sleep(20)
        End While
        Return valor
    End Function

    <Fact>
    Public Sub UnMensajeViajaDelClienteAlServidorYDeVuelta()
        ' Binding to port 0 lets the system pick a free loopback port. The listener is stopped at
        ' once so the server under test can bind that same port.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim puerto = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()

        ' The client's configuration file: branch id, server IP and port.
        Dim config As New ServidorMensajes.ClsConfiguracionSM(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente)
        ' The file written here is deleted in Finally whatever the asserts do.
        Assert.True(config.GuardarConfiguracion("Tienda1", "127.0.0.1", puerto.ToString))
        Try
            ' The client is built from the configuration as read back, so saving and reading are
            ' both exercised.
            Dim leida = ServidorMensajes.ClsConfiguracionSM.ObtenerConfiguracionExistente(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente)

            ' The server must be listening before Conectar, or the connection has nothing to
            ' reach.
            Servidor = New ServidorMensajes.ClsServidor
            Servidor.Escuchar(New IPEndPoint(IPAddress.Loopback, puerto))
            Cliente = New ServidorMensajes.ClsClienteMensajes(leida)
            Assert.Equal("", Cliente.Conectar())
            ' The client's announcement carries the branch id saved above, and NuevaConexion
            ' queued it.
            Assert.Equal("Tienda1", Esperar(Conectados))

            Cliente.EnviarMensaje("falta cambio en caja 2")
            Assert.Equal("7:falta cambio en caja 2", Esperar(EnServidor))

            ' The reply is addressed by the id that NuevaConexion handed back.
            Assert.True(Servidor.EnviarDatos(7, "voy enseguida"))
            Assert.Equal("voy enseguida", Esperar(EnCliente))
        Finally
            ' Either field may still be Nothing if an earlier step threw before assigning it.
            If Cliente IsNot Nothing Then Cliente.cerrarConexion()
            If Servidor IsNot Nothing Then Servidor.Cerrar()
            config.BorrarConfiguracion()
        End Try
    End Sub

    <Fact>
    Public Sub ConectarOtraVezDejaVivaLaConexionNueva()
        ' Here a bare TcpListener plays the server. It can accept both connections and write raw
        ' bytes to the second.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim config As New ServidorMensajes.ClsConfiguracionSM(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente)
        Assert.True(config.GuardarConfiguracion("Tienda1", "127.0.0.1", CType(l.LocalEndpoint, IPEndPoint).Port.ToString))
        Try
            Cliente = New ServidorMensajes.ClsClienteMensajes(ServidorMensajes.ClsConfiguracionSM.ObtenerConfiguracionExistente(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente))
            Assert.Equal("", Cliente.Conectar())
            ' Using closes the first accepted socket when the block ends.
            Using Primera = l.AcceptTcpClient()
                ' Connecting again closes the first connection; its reader thread ends after the new one is up.
                Assert.Equal("", Cliente.Conectar())
                Using Segunda = l.AcceptTcpClient()
                    ' The pause gives the first connection's reader thread time to end. The
                    ' Conectado check then shows that ending did not mark the new connection
                    ' closed.
                    Thread.Sleep(500)
                    Assert.True(Cliente.Conectado)
                    ' The bytes are written with no framing. The client is expected to raise
                    ' DatosRecibidos with the same text.
                    Dim Texto = Text.Encoding.UTF8.GetBytes("hola")
                    Segunda.GetStream().Write(Texto, 0, Texto.Length)
                    Assert.Equal("hola", Esperar(EnCliente))
                End Using
            End Using
        Finally
            Cliente.cerrarConexion()
            l.Stop()
            config.BorrarConfiguracion()
        End Try
    End Sub

    <Fact>
    Public Sub ElServidorSeConfiguraDesdeSuMenuYEscuchaEnElPuertoDado()
        Dim puerto = ServiciosSocketTests.PuertoLibre()
        Dim Config As New ServidorMensajes.ClsConfiguracionSM(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Servidor)
        ' Removes any server configuration left by an earlier run, so the file read at the end is
        ' the one this flow wrote.
        Config.BorrarConfiguracion()
        ' The registry key the form reads for its start with the system, which Windows always has (Mono's registry starts empty).
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").Close()
        Dim Frm As New ServidorMensajes.FormServidor
        ' Reads the form's non-public menu-item properties by name.
        Dim Menu = Function(Nombre As String) CType(Frm.GetType().GetProperty(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Frm), ToolStripMenuItem)
        ' One deadline for the whole flow. After it passes, every visible modal window is aborted,
        ' even a disabled one.
        Dim Limite = Date.Now.AddSeconds(30)
        Dim Cargada As Boolean
        ' A person answers each window as it takes clicks: the configuration code on the keypad's keys, then, once
        ' the configuration window has loaded (its load asks the code), the IP and port and Aceptar, then Yes to the question.
        Using t As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' A modal window that has opened another modal over it is
                                   ' disabled. Before the deadline, only the topmost window is
                                   ' answered.
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible AndAlso (x.Enabled OrElse Date.Now > Limite)).ToList()
                                       If Date.Now > Limite Then
                                           f.DialogResult = DialogResult.Abort ' Ends it also where it takes no click.
                                       ElseIf TypeOf f Is CapaUtil.FormTecladoNumerico Then
                                           ' Each character names a key control, "Tecla" plus the
                                           ' digit, clicked in turn.
                                           For Each Tecla In "17520"
                                               BackOfficeTests.Clic(f.Controls.Find("Tecla" & Tecla, True).Single(), 5, 5)
                                           Next
                                           ' The Shown handler goes on any configuration window
                                           ' already open before Aceptar. The fields are filled
                                           ' only after that window has finished loading.
                                           For Each c In Application.OpenForms.OfType(Of ServidorMensajes.FormConfiguracionServidor)()
                                               AddHandler c.Shown, Sub() Cargada = True
                                           Next
                                           CType(f.Controls.Find("BtnAceptar", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                       ElseIf TypeOf f Is ServidorMensajes.FormConfiguracionServidor AndAlso Cargada Then
                                           f.Controls.Find("txt_ip", True).Single().Text = "127.0.0.1"
                                           f.Controls.Find("txt_puerto", True).Single().Text = puerto.ToString
                                           ' Resetting the flag stops later ticks from filling and
                                           ' saving a second time.
                                           Cargada = False
                                           ' The click is posted rather than run. The question it
                                           ' opens then runs its loop after this tick returns, not
                                           ' nested inside it.
                                           f.BeginInvoke(New Action(AddressOf CType(f.Controls.Find("btn_grabar", True).Single(), CapaRecursos.BotonNaranja).PerformClick))
                                       ElseIf TypeOf f Is CapaUtil.zMsgBox Then
                                           ' The message box's answer is set before closing, so
                                           ' its caller reads Yes.
                                           CType(f, CapaUtil.zMsgBox).Resultado = DialogResult.Yes
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            Try
                Frm.Show()
                t.Start()
                Menu("ConfigurarToolStripMenuItem").PerformClick()
                t.Stop()
                Assert.Equal("Admin|127.0.0.1|" & puerto, IO.File.ReadAllText(IO.Path.GetDirectoryName(Frm.GetType().Assembly.Location) & "\configSMServidor.bdp"))
                ' A successful connect proves the server now listens on the configured port.
                Using c As New TcpClient
                    c.Connect(IPAddress.Loopback, puerto)
                End Using
            Finally
                ' Salir in Finally closes the form even when an assert failed.
                Menu("SalirToolStripMenuItem").PerformClick()
                Config.BorrarConfiguracion()
            End Try
        End Using
    End Sub

    ''' <summary>Runs the steps on the window of the type once it shows (a modal window's caller waits there).</summary>
    Private Shared Sub AlAbrirse(Of T As Form)(Pasos As Action(Of T))
        ' The timer belongs to the calling thread. Its ticks run in whatever message loop that
        ' thread pumps, including a modal window's.
        Dim r As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler r.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                               If f Is Nothing Then Return
                               ' Disposing before the steps stops later ticks from running them
                               ' again while the steps pump messages.
                               r.Dispose()
                               Pasos(f)
                           End Sub
        r.Start()
    End Sub

    Private Shared Function Mensajes(f As Form, Grid As String) As Object()
        ' Gives the Mensaje cell of every row of the named grid, in row order.
        Return CType(f.Controls.Find(Grid, True).Single(), UltraGrid).Rows.Cast(Of UltraGridRow)().Select(Function(r) r.Cells("Mensaje").Value).ToArray()
    End Function

    <Fact>
    Public Sub EnviarEnLaVentanaDelClienteMuestraElMensajeYLoRecibeElServidor()
        ' The client's window as its messaging opens it, on a thread of its own (so a frozen window is seen), a message
        ' typed and Enviar clicked: the message is the grid's active row, and the listening server has it.
        Dim Puerto = ServiciosSocketTests.PuertoLibre()
        Dim config As New ServidorMensajes.ClsConfiguracionSM(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente)
        Assert.True(config.GuardarConfiguracion("Tienda1", "127.0.0.1", Puerto.ToString))
        ' The setting is process-wide, so it is saved here and restored in Finally.
        Dim Comprobar = Control.CheckForIllegalCrossThreadCalls
        Try
            Servidor = New ServidorMensajes.ClsServidor
            Servidor.Escuchar(New IPEndPoint(IPAddress.Loopback, Puerto))
            Dim Mensajeria As New ServidorMensajes.ClsMensajesEnCliente(ServidorMensajes.ClsConfiguracionSM.ObtenerConfiguracionExistente(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Cliente))
            Mensajeria.Iniciar()
            Assert.Equal("Tienda1", Esperar(Conectados))
            Dim Mostrado As Object = Nothing
            ' The window must open on an STA thread. AlAbrirse's timer is made on this thread, so
            ' its steps run only while Mostrar keeps this thread's messages moving.
            Dim Hilo As New Thread(Sub()
                                       AlAbrirse(Of ServidorMensajes.FormCliente)(
                                           Sub(f)
                                               f.Controls.Find("TextBoxMensaje", True).Single().Text = "falta cambio en caja 2"
                                               BackOfficeTests.Clic(f.Controls.Find("ButtonEnviar", True).Single(), 5, 5)
                                               Mostrado = CType(f.Controls.Find("MensajesGrid", True).Single(), UltraGrid).ActiveRow?.Cells("Mensaje").Value
                                               f.Close()
                                           End Sub)
                                       Mensajeria.Mostrar()
                                   End Sub) With {.IsBackground = True}
            Hilo.SetApartmentState(ApartmentState.STA)
            Hilo.Start()
            ' A window that never closes leaves the thread alive past 30 seconds, and the assert
            ' reports it.
            Assert.True(Hilo.Join(30000), "the client's window stopped answering")
            Assert.Equal("falta cambio en caja 2", Mostrado)
            Assert.Equal("7:falta cambio en caja 2", Esperar(EnServidor))
            Mensajeria.apagarMensajeria()
        Finally
            If Servidor IsNot Nothing Then Servidor.Cerrar()
            config.BorrarConfiguracion()
            Control.CheckForIllegalCrossThreadCalls = Comprobar
        End Try
    End Sub

    <Fact>
    Public Sub UnaConversacionGuardadaSeVeSeCargaYSeBorra()
        ' The server's window listening (its start notice is a message); Guardar, with a name accepted on the touch keyboard;
        ' then Ver: the conversation listed, Cargar, and Borrar answered Yes (the list read again from the folder is empty).
        Dim Puerto = ServiciosSocketTests.PuertoLibre()
        Dim config As New ServidorMensajes.ClsConfiguracionSM(ServidorMensajes.ClsConfiguracionSM.enumTipoMensajeria.Servidor)
        Assert.True(config.GuardarConfiguracion("Admin", "127.0.0.1", Puerto.ToString))
        Dim frm As New ServidorMensajes.FormServidor
        Dim Opciones = frm.Controls.Find("ButtonOpciones", True).Single().ContextMenuStrip
        ' Nothing and -1 mean the conversation steps never ran, so the asserts fail in that case
        ' too.
        Dim Listadas As String() = Nothing, Cargados As Object() = Nothing, Quedan As Integer = -1
        Try
            frm.Show()
            ' The watcher is registered before the click, because Guardar shows the keyboard
            ' modally and PerformClick returns only after it closes.
            AlAbrirse(Of CapaUtil.FormTecladoTactil)(
                Sub(f)
                    f.Controls.Find("Teclado", True).Single().Text = "Turno 2"
                    BackOfficeTests.Clic(f.Controls.Find("ZLaTeclaAceptar", True).Single(), 5, 5)
                End Sub)
            Opciones.Items("GuardarConversacionToolStripMenuItem").PerformClick()
            Assert.True(frm.Enabled) ' The keyboard's dialog gone, its caller takes clicks again.
            AlAbrirse(Of ServidorMensajes.FormConversaciones)(
                Sub(f)
                    Dim Lista = CType(f.Controls.Find("ListBoxConvesaciones", True).Single(), ListBox)
                    Dim Pulsar = Sub(Boton As String) BackOfficeTests.Clic(f.Controls.Find(Boton, True).Single().Controls.Find("LabelTexto", True).Single(), 5, 5)
                    ' Only the text before the first hyphen of each entry is kept: "Turno 2-…"
                    ' gives "Turno 2".
                    Listadas = Lista.Items.Cast(Of String)().Select(Function(x) x.Split("-"c)(0)).ToArray()
                    ' The steps run only when exactly one conversation is listed. Any other count
                    ' still reaches the asserts through Listadas.
                    If Listadas.Length = 1 Then
                        Lista.SelectedIndex = 0
                        Pulsar("ButtonCargar")
                        Cargados = Mensajes(f, "MensajeGrid")
                        BackOfficeTests.Ventanas(Sub() Pulsar("ButtonBorrar"))
                        Quedan = Lista.Items.Count
                    End If
                    f.Close()
                End Sub)
            Opciones.Items("CargarConversacionToolStripMenuItem").PerformClick()
            Assert.Equal({"Turno 2"}, Listadas)
            ' The loaded conversation must match, row for row, the messages in the server window's
            ' own grid.
            Assert.Equal(Mensajes(frm, "MensajesGrid"), Cargados)
            Assert.Equal(0, Quedan)
        Finally
            Opciones.Items("SalirToolStripMenuItem1").PerformClick()
            config.BorrarConfiguracion()
        End Try
    End Sub

    <Fact>
    Public Sub UnaConversacionConGuionEnSuNombreSeLista()
        ' The server's name check lets "Caja-2" through (it tests only the first character); saved under it, the
        ' conversation is listed under it.
        Dim ds As New ServidorMensajes.DsServidorMensajes
        ' One message row is the conversation to be saved.
        ds.Mensaje.AddMensajeRow(Date.Now, "Tienda1", "falta cambio en caja 2", "Admin")
        Dim c As New ServidorMensajes.ClsConvesaciones
        ' The private field Di gives the folder the files go to, so Finally can delete what the
        ' test wrote.
        Dim Carpeta = CType(GetType(ServidorMensajes.ClsConvesaciones).GetField("Di", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(c), IO.DirectoryInfo)
        Try
            ' An empty result means the save was accepted.
            Assert.Equal("", c.Guardar(ds.Mensaje, "Caja-2"))
            Assert.Contains(c.LeerConvesaciones(), Function(x) x.StartsWith("Caja-2-"))
        Finally
            ' The pattern matches only files saved under this test's name.
            For Each f In Carpeta.GetFiles("Caja-2-*.CSM")
                f.Delete()
            Next
        End Try
    End Sub

End Class
