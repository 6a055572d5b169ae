Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' The jobs the utility layer (CapaUtil) gives the programs, through its own classes.
Public Class CapaUtilTests

    ''' <summary>
    ''' Checks that the footer panel follows the AlturaCabeceraYPie property once the form is on
    ''' screen, and that closing the form disposes it.
    ''' </summary>
    <Fact>
    Public Sub ElFormularioBaseConPieSeAbreYSeCierraConSuPie()
        ' The form is shown and its message queue pumped before the height is set, so the change
        ' lands on a form that is already laid out. The second DoEvents lets the resulting layout
        ' finish before the assertions read sizes.
        Dim frm As New FormBaseVisualConPie()
        frm.Show()
        Application.DoEvents()
        frm.AlturaCabeceraYPie = 50
        Application.DoEvents()

        ' Find with True searches nested containers as well, and Single fails the test if no
        ' control or more than one carries that name.
        Dim pie As Control = frm.Controls.Find("PanelPie", True).Single()
        Assert.True(pie.Visible)
        Assert.Equal(50, pie.Height)
        Assert.Equal(50, frm.AlturaCabeceraYPie)
        ' The footer is docked to the bottom of the main panel.
        Assert.Equal(DockStyle.Bottom, pie.Dock)
        ' A bottom-docked control ends at its parent's client height. With a height of 50 and a
        ' parent 400 pixels high inside, Top is 350 and Bottom is 400.
        Assert.Equal(pie.Parent.ClientSize.Height, pie.Bottom)

        ' A form opened with Show is disposed by Close, so IsDisposed turns True once the close
        ' message has been pumped.
        frm.Close()
        Application.DoEvents()
        Assert.True(frm.IsDisposed)
    End Sub

    ''' <summary>
    ''' Builds a tree three levels deep with a disabled branch and an option that is never attached.
    ''' Every lookup goes through the shared zClsOpcionesMenuGeneral after Inicializar has been
    ''' given the root.
    ''' </summary>
    <Fact>
    Public Sub ElArbolDeMenuSeRecorrePorComando()
        ' The second argument is the identifier that BuscarPorIdentificador matches below; the
        ' first is the caption.
        Dim raiz As New zClsOpcionMenu("Menu", "RAIZ")
        Dim ventas As zClsOpcionMenu = raiz.AddSubOpcion("Ventas", "VENTAS")
        Dim tickets As zClsOpcionMenu = ventas.AddSubOpcion("Tickets", "TICKETS")
        ' The empty string and False make this option disabled. Its child HIJA is then used to
        ' check the disabled state it inherits.
        Dim cerrada As zClsOpcionMenu = raiz.AddSubOpcion("Cerrada", "CERRADA", "", False)
        cerrada.AddSubOpcion("Hija", "HIJA")
        ' A hidden option is detached: it never joins the tree.
        raiz.AddSubOpcion(False, "Oculta", "OCULTA")

        Using menu As New Form()
            ' Inicializar takes the root and a form; the lookups only run while that form is alive
            ' inside the Using.
            zClsOpcionesMenuGeneral.Inicializar(raiz, menu)

            ' Assert.Same checks identity. The lookup must return the very object AddSubOpcion
            ' gave back, even for TICKETS two levels down.
            Assert.Same(tickets, zClsOpcionesMenuGeneral.BuscarPorIdentificador("TICKETS"))
            Assert.Same(ventas, zClsOpcionesMenuGeneral.BuscarPorIdentificador("VENTAS"))
            ' The detached option and an empty identifier both give Nothing rather than throwing.
            Assert.Null(zClsOpcionesMenuGeneral.BuscarPorIdentificador("OCULTA"))
            Assert.Null(zClsOpcionesMenuGeneral.BuscarPorIdentificador(""))
            ' A child added under a disabled option is disabled too.
            Assert.False(zClsOpcionesMenuGeneral.BuscarPorIdentificador("HIJA").Habilitada)
            Assert.True(tickets.Habilitada)
        End Using
    End Sub

    ''' <summary>
    ''' Collects, in call order, the descriptions the EjecutarComando handler receives. xUnit builds
    ''' a new test-class instance for each test, so the list starts empty each time.
    ''' </summary>
    Private ReadOnly Pedidos As New List(Of String)

    ''' <summary>
    ''' Matches the EjecutarComando event's signature. The description is recorded before the throw,
    ''' so the list proves the call arrived even for the failing command.
    ''' </summary>
    Private Sub EjecutarComandoQueFalla(Descrip As String, ByRef NuevoForm As Form)
        Pedidos.Add(Descrip)
        If Descrip = "FALLA" Then Throw New InvalidOperationException(Descrip)
    End Sub

    ''' <summary>
    ''' A command whose handler throws must still let the next command reach the handler.
    ''' </summary>
    <Fact>
    Public Sub UnComandoDelMenuQueFallaNoBloqueaLosSiguientes()
        Dim raiz As New zClsOpcionMenu("Menu", "RAIZ")
        raiz.AddSubOpcion("Falla", "FALLA")
        raiz.AddSubOpcion("Ventas", "VENTAS")
        Using menu As New Form()
            zClsOpcionesMenuGeneral.Inicializar(raiz, menu)
            ' The event is Shared. The handler is removed in Finally so it does not stay
            ' subscribed for other tests in the same process.
            AddHandler zClsOpcionesMenuGeneral.EjecutarComando, AddressOf EjecutarComandoQueFalla
            Try
                ' Assert.Throws shows that SeleccionarComando passes the handler's exception up to
                ' the caller. The VENTAS call that follows must still be delivered.
                Assert.Throws(Of InvalidOperationException)(Sub() zClsOpcionesMenuGeneral.SeleccionarComando("FALLA"))
                zClsOpcionesMenuGeneral.SeleccionarComando("VENTAS")
            Finally
                RemoveHandler zClsOpcionesMenuGeneral.EjecutarComando, AddressOf EjecutarComandoQueFalla
            End Try
        End Using
        ' The order FALLA then VENTAS shows that the failure left nothing behind that blocked the
        ' following command.
        Assert.Equal({"FALLA", "VENTAS"}, Pedidos)
    End Sub

    <Fact>
    Public Sub UnRegistroAMedioGrabarNoCuentaEnElFicheroBinario()
        ' GetTempFileName creates an empty file, and WriteAllBytes then replaces its contents.
        Dim Ruta As String = IO.Path.GetTempFileName()
        ' Two whole records of 4 bytes and 3 bytes of a third one.
        IO.File.WriteAllBytes(Ruta, New Byte(10) {})
        ' The second argument is the record length that NumRegistros divides the file size by.
        Dim Fichero As New clsFicheroBinario(Ruta, 4)
        Try
            Assert.Equal(2L, Fichero.NumRegistros)
        Finally
            ' Cerrar and the delete sit in Finally, so the temp file is removed even when the
            ' count assertion fails.
            Fichero.Cerrar()
            IO.File.Delete(Ruta)
        End Try
    End Sub

    ''' <summary>
    ''' Round-trips a list of two connections and one active connection through clsFicherosConexion,
    ''' then builds a connection string from the row that was read back.
    ''' </summary>
    <Fact>
    Public Sub LosFicherosDeConexionSeGrabanYSeLeen()
        Dim ds As New DsConexionesRemotas()
        ' The first row has an empty SQL instance and TcpDirecta. The second has a named instance
        ' and SQLBrowser, so both shapes go through the file.
        ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "clave", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        ds.ConexionesRemotas.AddConexionesRemotasRow(2, "Almacen", "10.0.0.2", 1433, "10.0.0.2", 8000, "SQLEXPRESS", "usuario", "clave", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser)

        Dim ficheros As New clsFicherosConexion(False, False)
        Try
            ' ConexionesDisponiblesGrabar returns an empty string when the save succeeds.
            Assert.Equal("", ficheros.ConexionesDisponiblesGrabar(ds))
            Dim leidas As DsConexionesRemotas = ficheros.ConexionesDisponiblesRecuperar()
            Assert.Equal(2, leidas.ConexionesRemotas.Count)
            ' Index 1 is the second row written, so row order survives the save and the read.
            Assert.Equal("Almacen", leidas.ConexionesRemotas(1).Descripcion)
            Assert.Equal("SQLEXPRESS", leidas.ConexionesRemotas(1).InstanciaSQL)

            ' The active connection is saved and recovered apart from the list, and comes back as
            ' a single row.
            ficheros.ConexionActivaGrabar(leidas.ConexionesRemotas(0))
            Dim activa As DsConexionesRemotas.ConexionesRemotasRow = ficheros.ConexionActivaRecuperar()
            Assert.Equal("Tienda", activa.Descripcion)

            ' The connection built from the file's row logs in with the file's SQL user.
            Dim conexion As New zClsAplicacion.ConexBdp(activa)
            conexion.BaseDatosConexion = "TpvNet"
            ' Parsing the result with SqlConnectionStringBuilder lets the test check each part,
            ' whatever key order or spelling the string uses.
            Dim cadena As New System.Data.SqlClient.SqlConnectionStringBuilder(conexion.ConexSql.CadenaConexionBD())
            Assert.Equal("tcp:127.0.0.1,1433", cadena.DataSource)
            Assert.Equal("TpvNet", cadena.InitialCatalog)
            Assert.Equal("usuario", cadena.UserID)
            Assert.Equal("clave", cadena.Password)
            ' The row carries a user and password, so the string uses SQL authentication instead
            ' of integrated security.
            Assert.False(cadena.IntegratedSecurity)
        Finally
            ' Clean-up removes the active connection and Conex.ini under DatosAplicacion2, so
            ' later tests start without saved connections.
            ficheros.ConexionActivaBorrar()
            IO.File.Delete(zClsAplicacion.Rutas.DatosAplicacion2 & "\Conex.ini")
        End Try
        ' Runs after the Finally, and only when the body passed: once ConexionActivaBorrar has
        ' run, recovering the active connection gives Nothing.
        Assert.Null(ficheros.ConexionActivaRecuperar())
    End Sub

    ' Needs the SQL Server stand-in on 127.0.0.1,1433 with its SQL login, as CI starts it.
    <Fact>
    Public Sub LaConexionDelFicheroLlegaAlServidorConSuUsuarioSQL()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"

        Assert.True(conexion.EsConexionSqlLocal())
        ' ComprobarConexionBDConCadenaError returns an empty string on success and the server's
        ' error text otherwise.
        Assert.Equal("", conexion.ConexSql.ComprobarConexionBDConCadenaError())
        Assert.True(conexion.ConexSql.ComprobarConexionBD(5))

        ' A wrong password is refused with the server's message.
        fila.Password = "otra"
        Dim mala As New zClsAplicacion.ConexBdp(fila)
        mala.BaseDatosConexion = "TpvNet"
        ' Any non-empty text counts as the refusal message.
        Assert.NotEqual("", mala.ConexSql.ComprobarConexionBDConCadenaError())
    End Sub

    <Fact>
    Public Sub LosNumerosYFechasSeFormateanConSusAyudas()
        ' The culture is switched to invariant and restored in Finally. Results then do not depend
        ' on the machine's decimal separator, and later tests on this thread keep their culture.
        Dim cultura As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            ' Halves round away from zero, not to even.
            Assert.Equal("1.01", zDecimales.bDec(1.005D, 2))
            Assert.Equal("3", zDecimales.bDec(2.5D, 0))
            ' A negative count of decimals is taken as none.
            Assert.Equal("1", zDecimales.bDec(0.5D, -2))
            ' With False, FormatoEdicion gives a .NET date pattern. With True, it gives a mask
            ' with the {LOC} prefix and lower-case letters.
            Assert.Equal("dd/MM/yyyy", zFecha.FormatoEdicion(zFecha.TipoFecha.FechaCorta, False))
            Assert.Equal("{LOC}dd/mm/yyyy hh:mm", zFecha.FormatoEdicion(zFecha.TipoFecha.FechaConHora, True))
        Finally
            Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub UnaFechaConHoraDeLaTardeSeEditaEn24Horas()
        ' The format zClsFoco gives a DateTimePicker keeps 14:30 as 14:30, not 02:30.
        Dim Formato As String = zFecha.FormatoEdicion(zFecha.TipoFecha.FechaConHora, False)
        ' The pattern must use the 24-hour hour specifier. Formatted with the invariant culture,
        ' an afternoon hour keeps its 14.
        Assert.Equal("01/05/2024 14:30", New Date(2024, 5, 1, 14, 30, 0).ToString(Formato, CultureInfo.InvariantCulture))
    End Sub

    <Fact>
    Public Sub UnCampoNumericoVacioPulsadoTomaElDigitoEscrito()
        ' An empty discount field as the screens set it up (zClsFoco: a right-aligned decimal mask), beside a description.
        Using frm As New Form
            Dim Descripcion As New TextBox
            ' Top 30 places the field below the description, so the two controls do not overlap.
            Dim Dto As New TellaNoEditorNumerico With {.MaskInput = "{LOC}{double:-3.2}", .Top = 30}
            Dto.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
            frm.Controls.AddRange({Descripcion, Dto})
            frm.Show()
            ' Focus goes to the description first, so the later Focus on Dto is a real move into
            ' the empty field.
            Descripcion.Focus()
            ' The click into the empty field.
            Dto.Focus()
            ' The digit typed: its key press (WM_CHAR) to the control that has the focus.
            Dim Tecla = Message.Create(frm.ActiveControl.Handle, &H102, New IntPtr(AscW("5"c)), IntPtr.Zero)
            ' WndProc is protected, so reflection calls it. The message goes to whatever control
            ' the form reports as active, which may be an inner editor of Dto.
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.ActiveControl, {Tecla})
            Application.DoEvents()
            ' The boxed Value is compared with a Decimal 5, so the field must hold a Decimal, not
            ' another numeric type.
            Assert.Equal(Of Object)(5D, Dto.Value)
            ' The digit must not land in the description box.
            Assert.Equal("", Descripcion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnMensajeRespondidoDejaSuVentanaHabilitada()
        Using frm As New Form
            frm.Show()
            ' The box is answered with its OK button, as a click does.
            Using t As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim m = Application.OpenForms.OfType(Of zMsgBox)().FirstOrDefault()
                                       ' Checks Visible so a box that is still being built is not
                                       ' clicked.
                                       If m IsNot Nothing AndAlso m.Visible Then CType(m.Controls.Find("Boton1", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                   End Sub
                t.Start()
                Assert.Equal(DialogResult.OK, zMsgBox.MostrarMensaje("Copia realizada", "", MessageBoxButtons.OK, MessageBoxIcon.Information))
            End Using
            ' Once answered, the owner form must be left enabled.
            Assert.True(frm.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UnTextoDeUnaLineaQueNoCabeDejaElElementoComoEstaba()
        ' The element starts with text TXT. The limit rectangle is 60 pixels wide, far narrower
        ' than the long text typed below.
        Using Elemento As New PanelResize With {.zTexto = "TXT"}, Frm As New FormTexto With {.limite = New Drawing.Rectangle(0, 0, 60, 40), .PaneldeEdicion = Elemento}
            Frm.Show()
            Application.DoEvents()
            ' Multiline is unchecked, so the text must fit on one line within the limit.
            CType(Frm.Controls.Find("CheckBoxMultilinea", True).Single(), CheckBox).Checked = False
            Frm.Controls.Find("TextBoxTexto", True).Single().Text = "UN TEXTO MUCHO MAS ANCHO QUE SU LIMITE"
            ' Its warning is answered with its OK button, and the form stays open to correct the text.
            Using t As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim m = Application.OpenForms.OfType(Of zMsgBox)().FirstOrDefault()
                                       If m IsNot Nothing AndAlso m.Visible Then CType(m.Controls.Find("Boton1", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                   End Sub
                t.Start()
                ' AplicarCambios is private and is reached by reflection. It returns False when
                ' the text does not fit, and the timer answers its warning box meanwhile.
                Assert.False(CBool(GetType(FormTexto).GetMethod("AplicarCambios", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Frm, Nothing)))
            End Using
            ' The rejected text leaves the element's zTexto unchanged.
            Assert.Equal("TXT", Elemento.zTexto)
        End Using
    End Sub

    <Fact>
    Public Sub UnaFechaPedidaCerradaConSuAspaQuedaCancelada()
        ' A report's date asked with its title; the window is closed by its close box, no day chosen.
        Dim Cancelado As Boolean
        Dim Fecha As Date
        Using t As New Windows.Forms.Timer With {.Interval = 100}
            ' The ?. makes each tick do nothing until a visible calendar exists. That calendar is
            ' then closed without a day being chosen.
            AddHandler t.Tick, Sub() Application.OpenForms.OfType(Of FormCalendario)().FirstOrDefault(Function(x) x.Visible)?.Close()
            t.Start()
            ' Cancelado is read after the call. The test only checks it, not Fecha.
            zInterCU.PedirFecha(Cancelado, Fecha, Nothing, Nothing, "Desde fecha")
        End Using
        Assert.True(Cancelado)
    End Sub

    <Fact>
    Public Sub EnUnGridSobreSusDatosEnterPasaDeLaCeldaTecleadaALaSiguiente()
        ' A grid bound to a table, its columns as the data brings them, registered as the screens register theirs; a click on
        ' the first line's description, a text typed and Enter.
        Dim dt As New DataTable("Articulos")
        dt.Columns.Add("Descripcion", GetType(String))
        dt.Columns.Add("Precio", GetType(Decimal))
        dt.Rows.Add("TE", 1.5D)
        Using frm As New Form With {.Width = 400, .Height = 300}
            Dim Grid As New TellaNoGrid With {.Dock = DockStyle.Fill, .DataSource = dt}
            frm.Controls.Add(Grid)
            frm.Show()
            ' RestricIni runs after Show, once the grid has its columns from the bound table.
            Grid.RestricIni(Drawing.Color.Yellow)
            Application.DoEvents()
            ' The TellaNoGrid holds exactly one DataGridView, and that view receives the clicks.
            Dim Vista = Grid.Controls.OfType(Of DataGridView)().Single()
            ' Cell (0,0) is the first line's Descripcion. The click lands 5 pixels inside its
            ' top-left corner.
            Dim Celda = Vista.GetCellDisplayRectangle(0, 0, False)
            ' Clicks that point, then types CAFE followed by Enter.
            BackOfficeTests.Clic(Vista, Celda.X + 5, Celda.Y + 5, "CAFE", Keys.Enter)
            ' The typed text must reach the DataTable row, and Enter must move to the Precio
            ' column and leave it in edit mode.
            Assert.Equal("CAFE", CStr(dt.Rows(0)("Descripcion")))
            Assert.Equal("Precio", Grid.ActiveCell.Column.Key)
            Assert.True(Grid.ActiveCell.IsInEditMode)
        End Using
    End Sub

    <Fact>
    Public Sub UnDepartamentoDeArticulosGrandesMuestraLosQueCabenEnLaPantallaDePedido()
        ' The vending order screen's article panel (568x845) fits two large buttons: no room for "Anterior" and "Siguiente".
        Using Plus As New ContenedorPlusVendingVer34 With {.Size = New Drawing.Size(568, 845)}
            ' Three articles with an empty image path, so no image file is read.
            Dim Articulos = {"AGUA", "CAFE", "TE"}.Select(Function(d) CType(New PluTpvVisuaizacionNeutro With {.Descripcion = d, .RutaImagen = ""}, IPluTPVVisualizacion)).ToList()
            Plus.EstablecerPLUS(Articulos, 3D, New PluTpvVisuaizacionNeutro With {.RutaImagen = ""}, New PluTpvVisuaizacionNeutro With {.RutaImagen = ""})
            ' Only AGUA and CAFE get buttons in the first child panel; TE does not fit.
            Assert.Equal({"AGUA", "CAFE"}, Plus.Controls(0).Controls.OfType(Of PLUVendingVer34)().Select(Function(p) p.Descripcion))
        End Using
    End Sub

    <Fact>
    Public Sub UnaImpresionQueElTerminalEcopaynetRechazaSeDevuelveComoError()
        ' The terminal (here on this machine) answers the printed page with its error header.
        Using Terminal As New Net.HttpListener()
            Terminal.Prefixes.Add("http://127.0.0.1:2031/")
            Terminal.Start()
            ' The one request is served on a worker thread while the test thread sends. GetContext
            ' blocks until that request arrives.
            Dim Atiende = Tasks.Task.Run(Sub()
                                             Dim c = Terminal.GetContext()
                                             ' The reply reports a denied result with an error
                                             ' code and message in its header.
                                             Dim b = Text.Encoding.UTF8.GetBytes("{""header"":{""result"":""Denied"",""error_code"":""8210"",""error_message"":""Terminal ocupado""}}")
                                             c.Response.OutputStream.Write(b, 0, b.Length)
                                             c.Response.Close()
                                         End Sub)
            Using Pagina As New Drawing.Bitmap(8, 8)
                ' Enviar returns the error code and message joined by a space: "8210" and
                ' "Terminal ocupado" give "8210 Terminal ocupado".
                Assert.Equal("8210 Terminal ocupado", New PostImpresionEcopaynetImageSender("127.0.0.1").Enviar(Pagina, ""))
            End Using
            ' Waiting lets the listener task finish, and surfaces its exception, before the
            ' listener is disposed.
            Atiende.Wait()
        End Using
    End Sub

    <Fact>
    Public Sub UnaLineaConPrecioYSinDescripcionNoSeDescartaAlSalir()
        Dim dt As New DataTable("Articulos")
        dt.Columns.Add("Descripcion", GetType(String))
        dt.Columns.Add("Precio", GetType(Decimal))
        ' The row has a price but no description (DBNull).
        dt.Rows.Add(DBNull.Value, 1.5D)
        Using frm As New Form
            Dim Grid As New TellaNoGrid With {.Dock = DockStyle.Fill, .DataSource = dt}
            frm.Controls.Add(Grid)
            frm.Show()
            Grid.RestricIni(Drawing.Color.Yellow)
            ' The row is made active and edit mode is left, which is the exit that must not drop
            ' the row.
            Grid.ActiveRow = Grid.Rows(0)
            Grid.SalirModoEdicion()
            ' Assert.Single requires the table to still have exactly one row, and its price must
            ' be unchanged.
            Assert.Equal(1.5D, Assert.Single(dt.Rows.Cast(Of DataRow)()).Item("Precio"))
        End Using
    End Sub

    <Fact>
    Public Sub LaFilaElegidaEnElBuscadorSeLeeTrasCerrarlo()
        ' Sets the shared default selector before the buscador is created.
        zFormBuscador.InitSelectorPorDefecto(New ClsSelectorBuscadorPorDefectoTPV(True, 2))
        Dim dt As New DataTable("Clientes")
        dt.Columns.Add("Codigo", GetType(Integer))
        dt.Columns.Add("Nombre", GetType(String))
        dt.Rows.Add(7, "ANA")
        Using Buscador As New zFormBuscador, t As New Windows.Forms.Timer With {.Interval = 100}
            Buscador.EnlaceDatos(dt, 1)
            AddHandler t.Tick, Sub()
                                   ' The timer stops on its first tick, so the select button is
                                   ' pressed only once.
                                   t.Stop()
                                   ' Exactly one selector form must be open; its cmdSeleccionar
                                   ' closes the buscador with OK.
                                   CType(Application.OpenForms.OfType(Of SelectorBuscador_zFormBuscador)().Single().Controls.Find("cmdSeleccionar", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                               End Sub
            t.Start()
            Assert.Equal(DialogResult.OK, Buscador.ShowDialog())
            ' RowSeleccionado stays readable after the dialog has closed.
            Assert.Equal("ANA", Buscador.RowSeleccionado("Nombre"))
        End Using
    End Sub

    <Fact>
    Public Sub EnUnaConsultaLaUltimaFilaSeAlcanzaConFinalYSiguiente()
        ' A query grid bound as the arrangements screen binds it (add-new left as its designer leaves it).
        Dim dt As New DataTable("Arreglos")
        dt.Columns.Add("Codigo", GetType(Integer))
        dt.Rows.Add(1) : dt.Rows.Add(2) : dt.Rows.Add(3)
        Using frm As New Form
            Dim Grid As New TellaNoGrid With {.Dock = DockStyle.Fill, .DataSource = dt}
            frm.Controls.Add(Grid)
            frm.Show()
            Grid.SeleccionarFilaFinal()
            ' With three data rows the indexes run from 0 to 2, so the last row is 2.
            Assert.Equal(2, Grid.ActiveRow.Index)
            Grid.SeleccionarFilaInicio()
            ' Starting from row 0, two moves to the next row reach index 2.
            Grid.SeleccionarFilaSiguiente() : Grid.SeleccionarFilaSiguiente()
            Assert.Equal(2, Grid.ActiveRow.Index)
        End Using
    End Sub

    <Fact>
    Public Sub UnAvisoDeUnBotonConOtroPorDefectoSeRespondeConEnter()
        ' A notice with its OK button alone, asked with the second button as default; Enter answers it.
        Dim Fallo As Exception = Nothing
        Using t As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.OfType(Of zMsgBox)().FirstOrDefault()
                                   ' Waits for a visible box, then stops the timer so Enter is
                                   ' sent only once.
                                   If m Is Nothing OrElse Not m.Visible Then Exit Sub
                                   t.Stop()
                                   Try
                                       ' OnKeyDown is protected, so reflection calls it on the box
                                       ' with Enter.
                                       GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {New KeyEventArgs(Keys.Enter)})
                                   Catch ex As Exception
                                       Fallo = ex
                                       m.Close()
                                   End Try
                               End Sub
            t.Start()
            ' Button2 is asked for as the default even though the box shows one button, and Enter
            ' must still answer OK.
            Assert.Equal(DialogResult.OK, zMsgBox.MostrarMensaje("Copia realizada", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2))
        End Using
        Assert.Null(Fallo)
    End Sub

    <Fact>
    Public Sub LaBarraDeInformacionDeHosteleriaMuestraLaHoraConSusMinutos()
        Using Barra As New zLabelsInfoTPV With {.Size = New Drawing.Size(1000, 40)}
            Barra.Configurar("6", False)
            Barra.MostrarInformacion(zModTiposTPV.TiposLabelInformacion.Hora, New Date(2024, 1, 1, 9, 5, 0))
            ' EndsWith ignores any text before the hour. Nine hours and five minutes must show as
            ' "9:05", with the minutes padded to two digits.
            Assert.EndsWith("9:05", Barra.Controls("LblHora").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnaLineaPartidaEnDosNoPierdeLaSiguienteAlSuprimirOtra()
        Dim Ruta As String = IO.Path.GetTempFileName()
        ' The file holds two lines, a and b.
        IO.File.WriteAllText(Ruta, "a" & vbCrLf & "b")
        Try
            Dim Fichero As New zFileText(Ruta)
            Fichero.ModificarLinea(0, "x" & vbCrLf & "y")
            Fichero.SuprimirLinea(0)
            Fichero.GrabarFichero(Ruta, False)
            ' Only x is removed by the deletion, and y and b remain in order, so the split text
            ' counts as two lines.
            Assert.Equal("y" & vbCrLf & "b", IO.File.ReadAllText(Ruta))
        Finally
            IO.File.Delete(Ruta)
        End Try
    End Sub

    <Fact>
    Public Sub CadaPLUAnyadidoOcupaUnaSolaPosicion()
        Using Contenedor As New zContenedorPLUs
            Contenedor.AnyadirPLU(New ModTiposTpv.EstructuraPLU With {.Codigo = "1"})
            Contenedor.AnyadirPLU(New ModTiposTpv.EstructuraPLU With {.Codigo = "2"})
            ' The list starts with one entry whose Codigo is empty or Nothing. If maps Nothing to
            ' "", and the two additions take one position each after it.
            Assert.Equal({"", "1", "2"}, Contenedor.PLUs.Select(Function(p) If(p.Codigo, "")))
        End Using
    End Sub

    <Fact>
    Public Sub UnaCadenaHexImparSoloPierdeSuUltimaCifra()
        ' Five hex digits give two characters, and the unpaired last digit is ignored.
        Assert.Equal("AB", zRutinas.HexToText("41420"))
    End Sub

    <Fact>
    Public Sub UnCampoDecimalSinFormatoSeImprime()
        Dim dt As New DataTable
        dt.Columns.Add("Total", GetType(Decimal))
        Dim fila = dt.Rows.Add(12.5D)
        ' With no format set on the element, the field prints as the decimal's own ToString in the
        ' current culture.
        Assert.Equal(12.5D.ToString(), zModImpresionDeclaracions.Formateador.FormateaCampo(fila, New ElementoDisenyo With {.zKeyCampoAsociado = "Total"}))
    End Sub

    ' Needs the SQL Server stand-in, as CI starts it.
    <Fact>
    Public Sub UnAdaptadorGrabaCadaTablaEnLaSuyaAunqueAntesGrabaraOtra()
        Dim ds As New DsConexionesRemotas()
        ' Needs the same reachable SQL Server and login as the connection test above.
        Dim conexion As New zClsAplicacion.ConexBdp(ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)) With {.BaseDatosConexion = "TpvNet"}
        ' MostrarMensajesError False keeps database errors from opening message boxes during the
        ' test.
        Dim Ta As New zTableAdapter(conexion.ConexSql.CadenaConexionBD()) With {.MostrarMensajesError = False}
        ' One adapter writes both tables in turn, so the second Update must go to Departamentos
        ' and not to the table written before it.
        For Each Tabla In {"Iva", "Departamentos"}
            ' Rows left by an earlier run are deleted first.
            Ta.Borrar(Tabla, "Codigo = 997")
            Dim dt As New DataTable(Tabla)
            ' Filling with the same filter gives an empty table that carries the table's schema
            ' for the new row.
            Ta.Fill(dt, "*", Tabla, "Codigo = 997")
            Dim fila = dt.NewRow()
            fila("Codigo") = 997D
            dt.Rows.Add(fila)
            ' Update must report exactly one row written for each table.
            Assert.Equal(1, Ta.Update(dt))
        Next
        Dim Grabadas As Integer = Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Departamentos WHERE Codigo = 997")
        ' Clean-up runs before the final assertion, so a wrong count does not leave rows behind.
        Ta.Borrar("Iva", "Codigo = 997")
        Ta.Borrar("Departamentos", "Codigo = 997")
        Assert.Equal(1, Grabadas)
    End Sub

End Class
