' Tests the configured socket and REST servers that ServiceStarter brings up: configuration rows
' for the default terminal are written straight into the database, the services are started, and a
' client talks to them. Pedir is the shared request helper: it wraps typed input and output in a
' RenverelSocketRequest, sends it through a BdpSocketClient and blocks until the request raises
' FinishedOK or FinishedWithError. The two socket-server tests clear the terminal's
' Config_WebService and Config_WebLink rows, insert one server line with one user, and log in on
' the same connection before commands that need it. The create-customer test calls the command
' object directly instead.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit
Imports CapaUtil
Imports CapaDatosProcesos
Imports BrabeRo.WebLink_Comandos_InOut

' CapaDatosProcesos's ServiceStarter: the socket server of a configured port, with its login gate and CapaDatosProcesos's commands,
' reached through CapaUtil's client.
Public Class ServiciosSocketTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the active connection is set again,
    ''' unconditionally, before every test, through the private shared field.
    ''' </summary>
    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    ''' <summary>
    ''' The OS picks a free port and the listener is released before the server binds it, so the
    ''' port is only likely to still be free.
    ''' </summary>
    Friend Shared Function PuertoLibre() As Integer
        Dim Escucha As New TcpListener(IPAddress.Loopback, 0)
        Escucha.Start()
        Dim Puerto = CType(Escucha.LocalEndpoint, IPEndPoint).Port
        Escucha.Stop()
        Return Puerto
    End Function

    ''' <summary>
    ''' Fails the test if no completion event arrives within 90 seconds or if the request finished
    ''' with an error; otherwise returns the request's OutputData.
    ''' </summary>
    Friend Shared Function Pedir(Of TIn, TOut)(Cliente As BdpSocketClient, sCommand As String, Datos As TIn) As TOut
        Dim Peticion As New RenverelSocketRequest(Of TIn, TOut)
        Dim Fin As New ManualResetEventSlim
        Dim sError As String = Nothing
        ' Both handlers are attached before the request is sent, so a fast reply cannot raise its
        ' event before anyone listens.
        AddHandler Peticion.FinishedOK, Sub() Fin.Set()
        AddHandler Peticion.FinishedWithError, Sub(e)
                                                   sError = e
                                                   Fin.Set()
                                               End Sub
        ' The command id, input and a 90-second timeout are set, and BeginTransaction is called,
        ' before the client sends the request.
        Peticion.SetTransactionData(sCommand, Datos, 90000)
        Peticion.BeginTransaction()
        Cliente.SendRequest(Peticion)
        Assert.True(Fin.Wait(90000), "sin respuesta a " & sCommand)
        ' A command's own refusal still finishes through FinishedOK, with its text in the output's
        ' ErrorMessage, as the login and not-logged-in checks below rely on.
        Assert.Null(sError)
        Return Peticion.OutputData
    End Function

    ' The article's other columns hold their empty values, as the article screen saves them.
    Private Shared Sub ArticuloCompleto(Ta As zTableAdapter, Codigo As Long)
        Dim n As Integer
        Dim Columnas As New DataTable("Articulos")
        ' The always-false condition 1 = 0 loads only the schema, so Columnas has the table's
        ' columns and no rows.
        Ta.FillConParametros(Columnas, "*", "Articulos", "1 = 0", New List(Of SqlClient.SqlParameter))
        For Each Columna As DataColumn In New CapaDatos.DsArticulos.ArticulosDataTable().Columns
            ' Columns the typed table knows but the database table lacks are skipped, so the
            ' UPDATE never names a missing column.
            If Not Columnas.Columns.Contains(Columna.ColumnName) Then Continue For
            ' String columns get '', dates a fixed date, booleans 'False' and any other type 0;
            ' e.g. a Decimal column gets 0.
            Dim Vacio As String = If(Columna.DataType Is GetType(String), "''", If(Columna.DataType Is GetType(Date), "'2000-01-01'", If(Columna.DataType Is GetType(Boolean), "'False'", "0")))
            ' Only NULL columns are updated, so values the INSERT set, such as Descripcion and
            ' PVP1, are kept.
            Assert.True(Ta.EjecutarNonQuery(n, String.Format("UPDATE Articulos SET [{0}] = {1} WHERE Codigo = {2} AND [{0}] IS NULL", Columna.ColumnName, Vacio, Codigo)))
        Next
    End Sub

    <Fact>
    Public Sub ElServidorDeLaConfiguracionPideLoginYPasaLosComandosALosDe008()
        Dim Terminal = zClsAplicacion.TerminalPorDefecto
        Dim Puerto = PuertoLibre()
        Dim Ta As New zTableAdapter()
        Dim n As Integer
        ' The terminal's command, user, server and web-link rows are wiped first, so lines left by
        ' earlier runs cannot add servers or users.
        For Each Tabla In {"Config_WebService_Comandos", "Config_WebService_Usuarios", "Config_WebService_Servidores", "Config_WebLink"}
            Assert.True(Ta.EjecutarNonQuery(n, String.Format("DELETE FROM {0} WHERE Terminal = {1}", Tabla, Terminal)))
        Next
        Assert.True(Ta.EjecutarNonQuery(n, String.Format("INSERT INTO Config_WebLink (Terminal, Activo, IP_ServidorMensajes) VALUES ({0}, 1, '')", Terminal)))
        ' A socket server of the options type (3) on loopback, that asks for a login, with one user.
        Assert.True(Ta.EjecutarNonQuery(n, String.Format("INSERT INTO Config_WebService_Servidores (Terminal, LineaServidor, Activo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, UsarPassword, ClaveEncriptacion, Audiencia) " &
                                                         "VALUES ({0}, 1, 1, 3, '127.0.0.1', {1}, 0, 0, 1, '', '')", Terminal, Puerto)))
        ' The one user the login steps check against: the wrong-password attempt and the accepted
        ' login below both use this row.
        Assert.True(Ta.EjecutarNonQuery(n, String.Format("INSERT INTO Config_WebService_Usuarios (Terminal, LineaServidor, LineaUsuario, Login, Password) VALUES ({0}, 1, 1, 'tienda', 'secreta12')", Terminal)))
        ' Deleting the article and family codes first lets the inserts and the duplicate-family
        ' check start from the same state on every run.
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Articulos WHERE Codigo = 4712"))
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Familias WHERE Codigo = 4713"))
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Articulos (Codigo, Descripcion, PVP1) VALUES (4712, 'PERA CONFERENCIA', 1.85)"))
        ArticuloCompleto(Ta, 4712)

        ' StartServices returns a pair: an error text, empty on success, and a flag the test
        ' expects to be True.
        Dim Resultado = New ServiceStarter().StartServices()
        Assert.Equal("", Resultado.Item1)
        Assert.True(Resultado.Item2)

        ' The client's connection timeout matches Pedir's 90-second wait.
        Using Cliente As New BdpSocketClient(New BdpSocketConfigClient With {.Ip = "127.0.0.1", .Port = Puerto, .TimeOutConectionMilliseconds = 90000})
            Assert.Equal("", Cliente.Open())
            ' Command ids are taken from the command classes' sID.
            Dim sArticulo = New GetArticleCommand().sID
            Dim sLogin = New LoginCommand(Nothing).sID

            ' Before login the server still answers the command, with its refusal text in
            ' ErrorMessage.
            Dim Respuesta = Pedir(Of wsInputGetArticle, wsOutputGetArticle)(Cliente, sArticulo, New wsInputGetArticle With {.ArtCode = 4712})
            Assert.True(Respuesta IsNot Nothing, "sin datos en la respuesta")
            Assert.Equal("DEBE HACER LOGIN PARA EJECUTAR ESTE COMANDO.", Respuesta.ErrorMessage)

            Dim Login = Pedir(Of wsInputLogin, wsOutputLogin)(Cliente, sLogin, New wsInputLogin With {.Login = "tienda", .Password = "otra"})
            Assert.True(Login IsNot Nothing, "sin datos en la respuesta")
            Assert.Equal("USUARIO O CLAVE INCORRECTOS", Login.ErrorMessage)
            ' Once this login succeeds, later commands on the same connection are accepted.
            Login = Pedir(Of wsInputLogin, wsOutputLogin)(Cliente, sLogin, New wsInputLogin With {.Login = "tienda", .Password = "secreta12"})
            Assert.Equal("", Login.ErrorMessage)

            ' After the login the server hands the request to CapaDatosProcesos's command, which reads the article.
            Respuesta = Pedir(Of wsInputGetArticle, wsOutputGetArticle)(Cliente, sArticulo, New wsInputGetArticle With {.ArtCode = 4712})
            Assert.True(Respuesta IsNot Nothing, "sin datos en la respuesta")
            Assert.Equal("", Respuesta.ErrorMessage)
            Assert.Equal(4712L, Respuesta.ArticleData.ArtCode)
            Assert.Equal("PERA CONFERENCIA", Respuesta.ArticleData.ArtDescription)
            ' The D suffix makes 1.85 a Decimal, so it compares with Price1 without a
            ' floating-point conversion.
            Assert.Equal(1.85D, Respuesta.ArticleData.Price1)

            ' A write command: the family is in the database afterwards; a second one with its code is refused.
            Dim sFamilia = New CreateFamilyCommand().sID
            Dim Familia = Pedir(Of wsInputCreateFamily, wsOutputCreateFamily)(Cliente, sFamilia, New wsInputCreateFamily With {.Code = 4713, .Description = "FRUTA"})
            Assert.Equal("", Familia.ErrorMessage)
            Assert.Equal("FRUTA", CStr(Ta.EjecutarEscalar("SELECT Descripcion FROM Familias WHERE Codigo = 4713")))
            ' The second create with the same code is refused by text, and the SELECT after it
            ' shows the first description was not overwritten.
            Familia = Pedir(Of wsInputCreateFamily, wsOutputCreateFamily)(Cliente, sFamilia, New wsInputCreateFamily With {.Code = 4713, .Description = "VERDURA"})
            Assert.Equal("LA FAMILIA 4713 YA EXISTE", Familia.ErrorMessage)
            Assert.Equal("FRUTA", CStr(Ta.EjecutarEscalar("SELECT Descripcion FROM Familias WHERE Codigo = 4713")))
        End Using
    End Sub

    ' The massive stock update, through the socket after the login: each article of the list is saved as a
    ' regularization of the store with the request's reason and date; an article no table holds comes back in the list.
    ' (The line's checks read the general parameters, so they are on file; its article is inventoriable, as the
    ' regularization's line asks.)
    <Fact>
    Public Sub LaActualizacionMasivaDeStockGrabaUnaRegularizacionPorArticulo()
        Dim Terminal = zClsAplicacion.TerminalPorDefecto
        Dim Puerto = PuertoLibre()
        Dim Ta As New zTableAdapter()
        Dim n As Integer
        ' Each string is formatted with the terminal as {0} and the port as {1}; strings without
        ' placeholders pass through unchanged, and a failing statement is named in the assert
        ' message. Regularization lines and headers of the request's date are deleted, so the
        ' scalar read below finds only this run's line.
        For Each Orden In {"DELETE FROM Config_WebService_Comandos WHERE Terminal = {0}", "DELETE FROM Config_WebService_Usuarios WHERE Terminal = {0}",
                         "DELETE FROM Config_WebService_Servidores WHERE Terminal = {0}", "DELETE FROM Config_WebLink WHERE Terminal = {0}",
                         "INSERT INTO Config_WebLink (Terminal, Activo, IP_ServidorMensajes) VALUES ({0}, 1, '')",
                         "INSERT INTO Config_WebService_Servidores (Terminal, LineaServidor, Activo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, UsarPassword, ClaveEncriptacion, Audiencia) VALUES ({0}, 1, 1, 3, '127.0.0.1', {1}, 0, 0, 1, '', '')",
                         "INSERT INTO Config_WebService_Usuarios (Terminal, LineaServidor, LineaUsuario, Login, Password) VALUES ({0}, 1, 1, 'tienda', 'secreta12')",
                         "DELETE FROM Articulos WHERE Codigo IN (4714, 4715)", "DELETE FROM Almacenes WHERE Codigo = 47", "DELETE FROM MotivosDeTraspaso WHERE Codigo = 47",
                         "DELETE FROM Regularizaciones_Lineas WHERE Fecha = '2031-03-14'", "DELETE FROM Regularizaciones_Cabecera WHERE Fecha = '2031-03-14'",
                         "INSERT INTO Articulos (Codigo, Descripcion, Es_Inventariable) VALUES (4714, 'MANZANA', 1)",
                         "INSERT INTO Almacenes (Codigo, Descripcion) VALUES (47, 'TIENDA')", "INSERT INTO MotivosDeTraspaso (Codigo, Descripcion) VALUES (47, 'RECUENTO')"}
            Assert.True(Ta.EjecutarNonQuery(n, String.Format(Orden, Terminal, Puerto)), Orden)
        Next
        ArticuloCompleto(Ta, 4714)
        ' A ParamGenerales record is written through BackOfficeTests' helper, with the argument 1,
        ' so the line's checks find general parameters.
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)

        Dim Resultado = New ServiceStarter().StartServices()
        Assert.Equal("", Resultado.Item1)

        Using Cliente As New BdpSocketClient(New BdpSocketConfigClient With {.Ip = "127.0.0.1", .Port = Puerto, .TimeOutConectionMilliseconds = 90000})
            Assert.Equal("", Cliente.Open())
            Dim Login = Pedir(Of wsInputLogin, wsOutputLogin)(Cliente, New LoginCommand(Nothing).sID, New wsInputLogin With {.Login = "tienda", .Password = "secreta12"})
            Assert.Equal("", Login.ErrorMessage)

            ' CodReg and Store both use code 47, matching the reason and store rows inserted
            ' above.
            Dim Entrada As New wsInputUpdateMassiveStock With {.CodReg = 47, .Store = 47, .DateReg = New Date(2031, 3, 14)}
            ' 12.5 units checks that a fractional quantity is saved unchanged as a Decimal.
            Entrada.ArticlesList.Add(New InfoStock With {.Article = 4714, .Units = 12.5D})
            ' Article 4715 is deleted above and never inserted again, so it is the one expected
            ' back in ErrorList.
            Entrada.ArticlesList.Add(New InfoStock With {.Article = 4715, .Units = 3})
            Dim Salida = Pedir(Of wsInputUpdateMassiveStock, wsOutputUpdateMassiveStock)(Cliente, New UpdateMassiveStockCommand().sID, Entrada)
            ' Assert.Single also proves that article 4714 produced no error entry.
            Assert.Equal(4715L, Assert.Single(Salida.ErrorList).Article)
            ' The saved line is found by date, article, store and reason, so each request field
            ' must have reached its column.
            Assert.Equal(12.5D, CDec(Ta.EjecutarEscalar("SELECT Uds FROM Regularizaciones_Lineas WHERE Fecha = '2031-03-14' AND Cod_Articulo = 4714 AND Almacen = 47 AND Motivo = 47")))
        End Using
    End Sub

    ' CreateCustomerCommand's socket id comes from the string table no file holds, so no client can name it:
    ' it is run as the server runs a command, through its socket entry, with the web link's own request.
    ' (A new customer's save isn't tested: the customer maintenance's column checks show a message box.)
    <Fact>
    Public Sub ElComandoCrearClienteRechazaUnClienteSinNombreFiscal()
        ' The command is called through its IBdpSocketCommand interface with text input, as the
        ' server would call it; the second argument is passed as Nothing.
        Dim Comando As IBdpSocketCommand = New CreateCustomerCommand()
        Dim Entrada = BrabeRo.DatosPruebas.CreateCustomer()
        Entrada.FiscalName = ""
        ' Input is serialized and output deserialized with BdpSocketTransactionProcessor, so the
        ' command takes and returns text, not objects.
        Dim Salida = BdpSocketTransactionProcessor.Deserialize(Of wsOutputCreateCustomer)(Comando.Execute(BdpSocketTransactionProcessor.Serialize(Entrada), Nothing))
        ' The message begins with the numeric error code and a colon, e.g. a code n gives "n:"
        ' followed by the message.
        Assert.StartsWith(CInt(ErrorMessages.ErrorCode.CreateCustomerFiscalNameEmpty) & ":", Salida.ErrorMessage)
    End Sub

    ' The delivery-state REST host (type 7, on no licence switch) that ServiceStarter starts from its row, on this
    ' machine: its pipeline refuses a request whose token its plugin doesn't accept.
    <Fact>
    Public Sub ElServidorRestDeEstadoEntregaDeLaConfiguracionPideLogin()
        Dim Terminal = zClsAplicacion.TerminalPorDefecto
        Dim Puerto = PuertoLibre()
        Dim Ta As New zTableAdapter()
        Dim n As Integer
        For Each Tabla In {"Config_WebService_Comandos", "Config_WebService_Usuarios", "Config_WebService_Servidores", "Config_WebLink"}
            Assert.True(Ta.EjecutarNonQuery(n, String.Format("DELETE FROM {0} WHERE Terminal = {1}", Tabla, Terminal)))
        Next
        Assert.True(Ta.EjecutarNonQuery(n, String.Format("INSERT INTO Config_WebLink (Terminal, Activo, IP_ServidorMensajes) VALUES ({0}, 1, '')", Terminal)))
        ' Unlike the socket tests' line, this one has UsarPassword 0, yet the token check below
        ' still refuses the request.
        Assert.True(Ta.EjecutarNonQuery(n, String.Format("INSERT INTO Config_WebService_Servidores (Terminal, LineaServidor, Activo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, UsarPassword, ClaveEncriptacion, Audiencia) " &
                                                         "VALUES ({0}, 1, 1, 7, '127.0.0.1', {1}, 0, 0, 0, '', '')", Terminal, Puerto)))

        Dim Resultado = New ServiceStarter().StartServices()
        Assert.Equal("", Resultado.Item1)
        Assert.True(Resultado.Item2)

        Dim Peticion = CType(WebRequest.Create(String.Format("http://127.0.0.1:{0}/", Puerto)), HttpWebRequest)
        ' The bearer token is an arbitrary string.
        Peticion.Headers.Add("Authorization", "Bearer abc")
        Peticion.Timeout = 30000
        ' GetResponse throws WebException for an error status, and its Response still carries the
        ' status code the assert reads.
        Dim Rechazo = Assert.Throws(Of WebException)(Function() Peticion.GetResponse())
        Assert.Equal(HttpStatusCode.Unauthorized, CType(Rechazo.Response, HttpWebResponse).StatusCode)
    End Sub

End Class
