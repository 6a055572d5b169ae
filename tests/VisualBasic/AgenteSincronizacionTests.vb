Imports System.IO
Imports AgenteSincronizacion
Imports Xunit

''' <summary>
''' One agent (MiAplicacion) for all the tests: it is the central (TCP on a free port, reached through
''' 127.0.0.1, access by token) and the shop's client agent (named pipe) at once, with its own
''' LiteDB database emptied first and its folders in a temporary directory.
''' </summary>
Public Class AgenteSincronizacionFixture
    Implements IDisposable

    ''' <summary>
    ''' The constructor registers this token on the agent, and every test that expects access
    ''' presents it; any other token is refused, as the second test asserts.
    ''' </summary>
    Public Const Token As String = "TOKEN-TIENDA-1"
    ''' <summary>
    ''' Each fixture instance gets a fresh folder, so runs never share files; Dispose deletes it
    ''' whole, together with every folder handed to the agent below.
    ''' </summary>
    Public ReadOnly Raiz As String = Path.Combine(Path.GetTempPath(), "agente035_" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Puerto As Integer

    Public Sub New()
        MiAplicacion.InicializarInstancia()
        Dim BD = MiAplicacion.Instancia.BaseDatos
        ' The database keeps its contents between runs, and the tests assert Single and Empty on
        ' group lists. So every publication, send and terminal sync record on the central and the
        ' client side is removed before any test runs.
        For Each P In BD.CentralListaPublicacionesTotal() : BD.CentralBorrarPublicacion(P.Id) : Next
        For Each P In BD.ClienteListaPublicacionesTotal() : BD.ClienteBorrarPublicacion(P.Id) : Next
        For Each E In BD.CentralListaEnviosTotal() : BD.CentralBorrarEnvio(E.Id) : Next
        For Each E In BD.ClienteListaEnviosTotal() : BD.ClienteBorrarEnvio(E.Id) : Next
        For Each S In BD.ClienteListaSyncTerminalTotal() : BD.ClienteBorrarSyncTerminal(S.Id) : Next

        ' All four folders sit under Raiz, so whatever the agent copies into them is deleted along
        ' with it.
        MiAplicacion.DirectorioPublicaciones = Path.Combine(Raiz, "Central", "Publicaciones")
        MiAplicacion.DirectorioRecepcionesEnCentral = Path.Combine(Raiz, "Central", "Recepciones")
        MiAplicacion.DirectorioPublicacionesEnCliente = Path.Combine(Raiz, "Cliente", "Publicaciones")
        MiAplicacion.DirectorioRecepciones = Path.Combine(Raiz, "Cliente", "Recepciones")

        ' Binding to port 0 lets the operating system pick a free port; the listener is stopped at
        ' once so the agent can bind that same port itself.
        Dim Libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Libre.Start()
        Puerto = CType(Libre.LocalEndpoint, Net.IPEndPoint).Port
        Libre.Stop()
        MiAplicacion.Instancia.IP_Configurada = Puerto
        MiAplicacion.Instancia.InicializaServidorIP()
        ' An empty error string means the TCP server started; otherwise the fixture fails here,
        ' before any test runs.
        Assert.Equal("", MiAplicacion.Instancia.ErrorInicializacionServidorIP())

        ' The token is added only when it has no description yet, so a rerun against the same
        ' database does not add it twice.
        If MiAplicacion.Instancia.ListaTokensAccesoDescripcion(Token) = "" Then MiAplicacion.Instancia.ListaTokensAccesoNuevo(Token, "TIENDA 1")
    End Sub

    ''' <summary>
    ''' Each call returns a new caller to the central over TCP; the tests open one session from it
    ''' inside a Using block.
    ''' </summary>
    Public Function Central() As ICommandCaller
        Return MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto("127.0.0.1:" & Puerto)
    End Function

    ''' <summary>
    ''' Creates Raiz\Nombre, which may be a nested path, and writes each (name, bytes) pair into it,
    ''' overwriting files of the same name. With no pairs it only makes the folder; it returns the
    ''' full path.
    ''' </summary>
    Public Function Carpeta(Nombre As String, ParamArray Ficheros() As (String, Byte())) As String
        Dim Dir = Path.Combine(Raiz, Nombre)
        Directory.CreateDirectory(Dir)
        For Each F In Ficheros
            File.WriteAllBytes(Path.Combine(Dir, F.Item1), F.Item2)
        Next
        Return Dir
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Cleanup is best-effort: a failed delete, such as one blocked by a file still open, is
        ' swallowed so it cannot fail the run.
        Try
            Directory.Delete(Raiz, True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' Every test shares one fixture instance through IClassFixture, and with it one agent and one
''' database. Each test therefore works in its own group (MARCA1 to MARCA6), so that one test's
''' records never show up in another's lists.
''' </summary>
Public Class AgenteSincronizacionTests
    Implements IClassFixture(Of AgenteSincronizacionFixture)

    Private ReadOnly F As AgenteSincronizacionFixture

    Public Sub New(Fixture As AgenteSincronizacionFixture)
        F = Fixture
    End Sub

    ''' <summary>
    ''' Deterministic content of n bytes: byte i is (i*7+3) Mod 251, so i = 0, 1, 2 give 3, 10, 17.
    ''' The value stays below 251, so CByte never overflows, and equal n gives equal arrays to
    ''' compare against files read back.
    ''' </summary>
    Private Shared Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        For i = 0 To n - 1 : b(i) = CByte((i * 7 + 3) Mod 251) : Next
        Return b
    End Function

    ''' <summary>
    ''' Sends the close-connection command on the session before its Using block disposes it.
    ''' </summary>
    Private Shared Sub Cerrar(Sesion As ICommandCallSession)
        Dim Cmd As New CmdDTO103_CloseConnection With {.Comando = ""}
        Sesion.Invoke(Cmd)
    End Sub

    <Fact>
    Public Sub Central_PublicaPorTcpYLaPublicacionSeLista()
        Dim Grupo As New CmdBdpParamHeader("MARCA1", "TPV", 1)
        ' The whole 150000-byte array is compared after the copy, so any truncated or reordered
        ' transfer fails the test.
        Dim Grande = Bytes(150000)
        Dim Origen = F.Carpeta("origen1", ("datos.bin", Grande), ("config.txt", Text.Encoding.UTF8.GetBytes("PLANTILLA 7")))

        Using Caller = F.Central(), Sesion = Caller.GetInvoker()
            Assert.True(Sesion.IsConnected())
            ' Access must be granted with the token before any publishing command; CheckAccess
            ' returns an empty string on success.
            Assert.Equal("", CmdAccessControl.CheckAccess(Sesion, AgenteSincronizacionFixture.Token))

            ' An empty string means the publication was made; version 3 and the description are
            ' checked on the stored record below.
            Assert.Equal("", CmdAgenteCentralCaller.Publicar(Sesion, Grupo, Origen, Date.Now.AddDays(-2), 3, "USUARIO", "PLANTILLA DE PRUEBA", False, "7"))

            Dim sError As String = Nothing
            Dim Lista = CmdAgenteCentralCaller.ListaPublicaciones(Sesion, Grupo, sError)
            Assert.Equal("", sError)
            ' Assert.Single fails if the group holds anything other than this one publication,
            ' which relies on the fixture's cleanup and on MARCA1 being used only here.
            Dim Pub = Assert.Single(Lista)
            Assert.Equal("A007", Pub.TipoPublicacion)
            Assert.Equal(3, Pub.VersionDatos)
            Assert.Equal("PLANTILLA DE PRUEBA", Pub.Descripcion)
            Assert.False(String.IsNullOrEmpty(Pub.GUID))
            ' The files are read from the publication's own folder, so the agent must have copied
            ' the source folder's contents there.
            Assert.Equal(Grande, File.ReadAllBytes(Path.Combine(Pub.DirectorioDatosLocal, "datos.bin")))
            Assert.Equal("PLANTILLA 7", File.ReadAllText(Path.Combine(Pub.DirectorioDatosLocal, "config.txt")))
            Cerrar(Sesion)
        End Using
    End Sub

    <Fact>
    Public Sub Central_SinTokenValido_RechazaElAccesoYLosComandos()
        Using Caller = F.Central(), Sesion = Caller.GetInvoker()
            ' A wrong token yields an error text instead of the empty string, and the session is
            ' left without access.
            Assert.Equal("ERROR: TOKEN DE ACCESO INCORRECTO", CmdAccessControl.CheckAccess(Sesion, "OTRO-TOKEN"))

            Dim sError As String = Nothing
            ' The list request is refused even with an empty group header: the error text is set,
            ' and an empty list comes back rather than Nothing.
            Dim Lista = CmdAgenteCentralCaller.ListaPublicaciones(Sesion, New CmdBdpParamHeader("", "", 0), sError)
            Assert.Equal("NO DISPONE DE PERMISO PARA ACCEDER AL SERVICIO", sError)
            Assert.Empty(Lista)
        End Using
    End Sub

    <Fact>
    Public Sub Central_BorrarPublicacion_NoLaTotalMasRecienteSiLaAnterior()
        Dim Grupo As New CmdBdpParamHeader("MARCA3", "TPV", 1)
        Dim BD = MiAplicacion.Instancia.BaseDatos
        ' Two total publications (type T) of the same group, five days apart.
        Dim Antigua As New BD_Publicacion With {.GUID = Guid.NewGuid().ToString(), .Marca = "MARCA3", .Aplicacion = "TPV", .Empresa = 1, .TipoPublicacion = "T",
            .FechaPublicacion = Date.Now.AddDays(-10), .VersionDatos = 1, .DirectorioDatosLocal = F.Carpeta(Path.Combine("Central", "Publicaciones", "total_antigua"), ("a.txt", Bytes(10)))}
        ' A shallow clone copies every field of Antigua; the GUID, the date and the folder are
        ' then replaced, so the two records differ only in those.
        Dim Reciente As BD_Publicacion = Antigua.ClonadoSuperficial()
        Reciente.GUID = Guid.NewGuid().ToString()
        Reciente.FechaPublicacion = Date.Now.AddDays(-5)
        Reciente.DirectorioDatosLocal = F.Carpeta(Path.Combine("Central", "Publicaciones", "total_reciente"), ("b.txt", Bytes(10)))
        ' The Ids used afterwards are read from these objects once they have been inserted.
        BD.CentralInsertPublicacion(Antigua)
        BD.CentralInsertPublicacion(Reciente)

        Using Caller = F.Central(), Sesion = Caller.GetInvoker()
            Assert.Equal("", CmdAccessControl.CheckAccess(Sesion, AgenteSincronizacionFixture.Token))
            ' The newest total of the group may not be deleted, while the older one may, as the
            ' next line shows.
            Assert.Equal("ERROR: NO SE PERMITE BORRAR LA PUBLICACIÓN TOTAL MÁS RECIENTE", CmdAgenteCentralCaller.BorrarPublicacion(Sesion, Grupo, Reciente.Id))
            Assert.Equal("", CmdAgenteCentralCaller.BorrarPublicacion(Sesion, Grupo, Antigua.Id))
            Cerrar(Sesion)
        End Using

        ' Deleting removes both the record and its data folder, while the newest publication
        ' stays.
        Assert.Null(BD.CentralLeerPublicacion(Antigua.Id))
        Assert.False(Directory.Exists(Antigua.DirectorioDatosLocal))
        Assert.NotNull(BD.CentralLeerPublicacion(Reciente.Id))
    End Sub

    <Fact>
    Public Sub Central_IxverenrVentasRecibidas_SeDescarganYAlFinalizarSeBorran()
        Dim Grupo As New CmdBdpParamHeader("MARCA5", "TPV", 1)
        Dim BD = MiAplicacion.Instancia.BaseDatos
        ' A sales send already received at the central, with its data in a folder under the
        ' central's receptions folder.
        Dim Recibido As New BD_Envio With {.GUID = Guid.NewGuid().ToString(), .Marca = "MARCA5", .Aplicacion = "TPV", .Empresa = 1, .FechaEnvio = Date.Now.AddHours(-2),
            .VersionDatos = 2, .ID_UsuarioCliente = "CAJA1", .Terminal = 1, .DirectorioDatosLocal = F.Carpeta(Path.Combine("Central", "Recepciones", "ventas5"), ("ventas.dat", Bytes(3000)))}
        BD.CentralInsertEnvio(Recibido)
        Dim Destino = Path.Combine(F.Raiz, "gestion5")

        Using Caller = F.Central(), Sesion = Caller.GetInvoker()
            Assert.Equal("", CmdAccessControl.CheckAccess(Sesion, AgenteSincronizacionFixture.Token))
            Dim sError As String = Nothing
            ' This send is the only one available in MARCA5.
            Assert.Equal(Recibido.GUID, Assert.Single(CmdAgenteCentralCaller.ListaEnviosDisponibles(Sesion, Grupo, sError)).GUID)
            Assert.Equal("", sError)

            ' Downloads the send's files into Destino, a folder the test does not create
            ' beforehand.
            Assert.Equal("", CmdAgenteCentralCaller.IxverenrEnvioVentas_Descargar(Sesion, Grupo, 2, "GESTION", Recibido.Id, Destino))
            Assert.Equal(Bytes(3000), File.ReadAllBytes(Path.Combine(Destino, "ventas.dat")))
            ' Finishing OK is what removes the send: afterwards neither its record nor its folder
            ' exists.
            Assert.Equal("", CmdAgenteCentralCaller.IxverenrEnvioVentas_FinalizarOK(Sesion, Grupo, 2, "GESTION", Recibido.Id))
            Cerrar(Sesion)
        End Using

        Assert.Null(BD.CentralLeerEnvio(Recibido.Id))
        Assert.False(Directory.Exists(Recibido.DirectorioDatosLocal))
    End Sub

    <Fact>
    Public Sub Central_NormalizarYResetear_PublicacionesDelGrupo()
        Dim Grupo As New CmdBdpParamHeader("MARCA6", "TPV", 1)
        Dim BD = MiAplicacion.Instancia.BaseDatos
        ' The publication is marked EsAFuturo even though its date lies three hours in the past.
        Dim Pasada As New BD_Publicacion With {.GUID = Guid.NewGuid().ToString(), .Marca = "MARCA6", .Aplicacion = "TPV", .Empresa = 1, .TipoPublicacion = "T",
            .FechaPublicacion = Date.Now.AddHours(-3), .VersionDatos = 1, .EsAFuturo = True, .DirectorioDatosLocal = F.Carpeta(Path.Combine("Central", "Publicaciones", "futura6"), ("f.txt", Bytes(5)))}
        BD.CentralInsertPublicacion(Pasada)

        Using Caller = F.Central(), Sesion = Caller.GetInvoker()
            Assert.Equal("", CmdAccessControl.CheckAccess(Sesion, AgenteSincronizacionFixture.Token))
            ' Normalizing clears EsAFuturo on this publication, because its date has already
            ' passed.
            Assert.Equal("", CmdAgenteCentralCaller.NormalizarLimpiarPublicaciones(Sesion, Grupo))
            Assert.False(BD.CentralLeerPublicacion(Pasada.Id).EsAFuturo)

            ' Resetting empties the group: afterwards it lists no publications, and the
            ' publication's folder is gone.
            Assert.Equal("", CmdAgenteCentralCaller.ResetearBaseDatosCentral(Sesion, Grupo))
            Cerrar(Sesion)
        End Using

        Assert.Empty(BD.CentralListaPublicaciones(Grupo))
        Assert.False(Directory.Exists(Pasada.DirectorioDatosLocal))
    End Sub

    <Fact>
    Public Sub Cliente_SincronizaConCentral_DescargaPublicacionesYSubeVentas()
        Dim BD = MiAplicacion.Instancia.BaseDatos
        Dim Contenido = Bytes(70000)

        ' Publicación en la central (total del grupo MARCA2/TPV/2) y un envío de ventas pendiente en la tienda.
        Using Caller = F.Central(), Sesion = Caller.GetInvoker()
            Assert.Equal("", CmdAccessControl.CheckAccess(Sesion, AgenteSincronizacionFixture.Token))
            ' The central publishes into group MARCA2/TPV/2, and the record is read back on the
            ' central side next for its GUID.
            Assert.Equal("", CmdAgenteCentralCaller.Publicar(Sesion, New CmdBdpParamHeader("MARCA2", "TPV", 2), F.Carpeta("origen2", ("articulos.dat", Contenido)),
                                                            Date.Now.AddDays(-1), 4, "USUARIO", "TARIFAS", False, "1"))
            Cerrar(Sesion)
        End Using
        Dim PubCentral = BD.CentralListaPublicaciones(New CmdBdpParamHeader("MARCA2", "TPV", 2)).Single()
        ' A pending sales send, stored on the client side of the same agent and in the same group.
        Dim Envio As New BD_Envio With {.GUID = Guid.NewGuid().ToString(), .Marca = "MARCA2", .Aplicacion = "TPV", .Empresa = 2, .FechaEnvio = Date.Now.AddHours(-1),
            .VersionDatos = 4, .ID_UsuarioCliente = "CAJA2", .Terminal = 2, .DirectorioDatosLocal = F.Carpeta("ventas2", ("ventas.dat", Bytes(1000)))}
        BD.ClienteInsertEnvio(Envio)

        ' El programa de la tienda lo pide a su agente por el canal local (named pipe).
        Dim Cmd As New CmdDTO005_ClienteSincronizaConCentral With {.AgenteCentralRemotoDireccion = "127.0.0.1:" & F.Puerto, .TokenAcceso = AgenteSincronizacionFixture.Token}
        ' The pipe name with server "." addresses the client agent on this machine; errors come
        ' back in Cmd.CadenaError after Invoke.
        Using Caller As New NamedPipeCommandCaller("RENVEREL.ServidorAgenteCliente", ".", Nothing), Sesion = Caller.GetInvoker()
            Sesion.Invoke(Cmd)
        End Using
        Assert.Equal("", Cmd.CadenaError)

        ' After the sync the client holds the same publication, with the same GUID and its data
        ' copied under the client's publications folder.
        Dim PubCliente = BD.ClienteListaPublicaciones(New CmdBdpParamHeader("MARCA2", "TPV", 2)).Single()
        Assert.Equal(PubCentral.GUID, PubCliente.GUID)
        Assert.StartsWith(MiAplicacion.DirectorioPublicacionesEnCliente, PubCliente.DirectorioDatosLocal)
        Assert.Equal(Contenido, File.ReadAllBytes(Path.Combine(PubCliente.DirectorioDatosLocal, "articulos.dat")))

        ' The send has left the client's list and reached the central with the same GUID, terminal
        ' and file contents.
        Assert.Empty(BD.ClienteListaEnvios(New CmdBdpParamHeader("MARCA2", "TPV", 2)))
        Dim Recibido = BD.CentralListaEnvios(New CmdBdpParamHeader("MARCA2", "TPV", 2)).Single()
        Assert.Equal(Envio.GUID, Recibido.GUID)
        Assert.Equal(2, Recibido.Terminal)
        Assert.Equal(Bytes(1000), File.ReadAllBytes(Path.Combine(Recibido.DirectorioDatosLocal, "ventas.dat")))
    End Sub

    <Fact>
    Public Sub Cliente_TerminalRecibeSusPublicacionesYLasMarcaIxverendas()
        Dim BD = MiAplicacion.Instancia.BaseDatos
        Dim Pub As New BD_Publicacion With {.GUID = Guid.NewGuid().ToString(), .Marca = "MARCA4", .Aplicacion = "TPV", .Empresa = 1, .TipoPublicacion = "T",
            .FechaPublicacion = Date.Now.AddDays(-1), .VersionDatos = 5, .DirectorioDatosLocal = F.Carpeta("cliente_total4", ("total.dat", Bytes(500)))}
        BD.ClienteInsertPublicacion(Pub)

        Using Caller As New NamedPipeCommandCaller("RENVEREL.ServidorAgenteCliente", ".", Nothing), Sesion = Caller.GetInvoker()
            ' Asks the client agent which publications terminal 3 should take for the given
            ' action, and returns their Ids; any error text fails the test.
            Dim Pedir = Function(Accion As CmdDTO006_ClientePublicacionesParaTerminal.TipoAccion)
                            Dim c As New CmdDTO006_ClientePublicacionesParaTerminal With {.Marca = "MARCA4", .Aplicacion = "TPV", .Empresa = 1, .Accion = Accion,
                                .Terminal = 3, .TerminalDescripcion = "CAJA 3", .ID_UsuarioCliente = "CAJERO", .BaseDatosVersion = 5, .BaseDatosID = "BD-CAJA3",
                                .BaseDatosDescripcion = "CAJA 3 LOCAL", .BaseDatosAccesoLocal = True}
                            Sesion.Invoke(c)
                            Assert.Equal("", c.CadenaError)
                            Return c.ListaPublicacionesId
                        End Function

            ' A terminal that has taken nothing yet is offered the one publication on
            ' Sincronizacion.
            Assert.Equal({Pub.Id}, Pedir(CmdDTO006_ClientePublicacionesParaTerminal.TipoAccion.Sincronizacion))

            ' Starts taking the publication for database BD-CAJA3; the reply lists the files to
            ' download, here just one.
            Dim Ixv As New CmdDTO003_ClienteIxverenrPublicacion With {.Marca = "MARCA4", .Aplicacion = "TPV", .Empresa = 1, .IdPublicacion = Pub.Id, .VersionDatos = 5,
                .ID_BaseDatos = "BD-CAJA3", .Accion = CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.IniciarDescarga}
            Sesion.Invoke(Ixv)
            Assert.Equal("", Ixv.CadenaError)
            Dim Fichero = Assert.Single(Ixv.ListaDescargas)
            Dim Local = Path.Combine(F.Raiz, "terminal3", "total.dat")
            ' Each listed file is fetched over the same session into a local path.
            Assert.Equal("", CmdFileCaller.DownloadFile(Sesion, Fichero, Local))
            Assert.Equal(Bytes(500), File.ReadAllBytes(Local))

            ' The same command object, switched to FinalizarOk, records the publication as taken
            ' by this terminal's database.
            Ixv.Accion = CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.FinalizarOk
            Sesion.Invoke(Ixv)
            Assert.Equal("", Ixv.CadenaError)

            ' Once the publication is taken, Sincronizacion offers nothing more, while
            ' Resincronizacion offers it again.
            Assert.Empty(Pedir(CmdDTO006_ClientePublicacionesParaTerminal.TipoAccion.Sincronizacion))
            Assert.Equal({Pub.Id}, Pedir(CmdDTO006_ClientePublicacionesParaTerminal.TipoAccion.Resincronizacion))

            ' The client agent keeps a sync record per terminal, holding its database ID and, per
            ' publication type, the last publication taken.
            Dim Lista As New CmdDTO007_ClienteListaSyncTerminal With {.Marca = "MARCA4", .Aplicacion = "TPV", .Empresa = 1}
            Sesion.Invoke(Lista)
            Dim Term = Assert.Single(Lista.ListaSyncTerminal)
            Assert.Equal(3, Term.Terminal)
            Assert.Equal("BD-CAJA3", Term.BaseDatosID)
            Assert.Equal(Pub.GUID, Term.InfoPublicacionPorTipo("T").GUID)
        End Using
    End Sub

End Class
