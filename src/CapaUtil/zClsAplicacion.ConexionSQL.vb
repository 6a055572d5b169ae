' Builds SQL Server connection strings for a database connection object, checks whether the server
' or a given database can be reached, and creates SQL logins with sysadmin rights when the first
' attempt to open master fails. All connection checks share one timeout, held in a shared field
' that SetTimeoutConexion sets. Failures are appended to a log file under the logs path and come
' back as False or as an error message; they are not thrown. DameConexionSqlAbierta drives the
' login path: it calls CrearUsuarioConexConError, which connects as sa, creates the configured
' login if it is missing, then ensures the default login through CrearUsuarioV37, and finally the
' open is retried once. Conversion runs a migration between versions: it asks for confirmation,
' shows a progress form, deletes the target database on failure, and offers overridable hooks for
' version-specific steps.
Imports System.IO

Imports System.Threading
Imports Syncfusion
Imports Syncfusion.Pdf
Imports Syncfusion.DocIO.DLS
Imports Microsoft.IdentityModel.Tokens
Imports System.IdentityModel.Tokens.Jwt
Imports System.Security.Claims
Imports System.Text
Imports JWT
Imports JWT.Algorithms
Imports JWT.Serializers
Imports SuperSocket.SocketBase
Imports System.Net.Sockets
Imports WebSocket4Net
Imports Traducs.Traducs


Partial Public Class zClsAplicacion

    Partial Public Class ConexBdp
        Partial Public Class ConexionSQL
            ''' <summary>
            ''' Upper bound for timeout overrides, in seconds. SetTimeoutConexion accepts values up
            ''' to and including it, but the checks apply a timeout only when it is strictly below
            ''' it. A stored 30 therefore leaves the connection string's own timeout in place.
            ''' </summary>
            Const TIMEOUT_CONEXION_MAX As Integer = 30
            ''' <summary>
            ''' Shared by every instance. It stays 0 until SetTimeoutConexion stores a value, and 0
            ''' makes the checks keep the connection string's own timeout.
            ''' </summary>
            Shared shTimeoutConexion As Integer

            ''' <summary>
            ''' SQL and SQLServer both hold value 0, so they compare equal to SQLBrowser; only
            ''' TcpDirecta differs.
            ''' </summary>
            Public Enum EnumTipoConexionDatos
                SQLBrowser = 0
                TcpDirecta = 1
                ' Names the callers of ServidorDePrecios, HerramientasSQL and CapaDatosCocina use: a SQL Server reached by its name.
                SQL = SQLBrowser
                SQLServer = SQLBrowser
            End Enum

            ''' <summary>
            ''' Creamos la conexión con la Seguridad ixverenda de Windows para evitar usuario y contraseña.
            ''' el objetivo es que el fichero fuente tenga informacion de como conectarse 
            ''' pero el usuario que copie el fichero solo lo podra usar en la misma maquina que fue generado.
            ''' Nota : el puerto da problemas, parece que la seguridad ixverenda no funciona con puertos TCP.
            ''' </summary>
            ''' <param name="NombreBBDD"></param>
            ''' <returns></returns>
            Private Function CadenaConexionSeguridadIxverenda(ByVal NombreBBDD As String) As String
                ' Always connects over tcp with host and port. For example, Maquina "SRV", port
                ' 1433, database "Ventas" and no user give "Data Source=tcp:SRV,1433;Initial
                ' Catalog=Ventas;Integrated Security = True; Pooling=True". When a user is set,
                ' User ID and Password take the place of Integrated Security.
                Return String.Format("Data Source=tcp:{0},{1};Initial Catalog={2};{3}; Pooling=True", Maquina, PuertoConexion, NombreBBDD, If(String.IsNullOrEmpty(Usuario), "Integrated Security = True", String.Format("User ID={0};Password={1}", Usuario, Password)))
            End Function


            Public Function CadenaConexionMaster() As String
                ' Uses the same server settings with the catalog forced to master. The
                ' server-level operations below build on it: the server adapter, the open
                ' connection and the login checks.
                Return CadenaConexionBD("master", False)
            End Function

            Public Function EsConexionLocal() As Boolean
                Return ConexBdp.EsMaquinaLocal(Maquina)
            End Function

            Public Function DameTableAdapterServer() As zTableAdapter
                Dim Cadconex As String = Me.CadenaConexionMaster

                ' The adapter is bound to master, so its queries see server-wide catalog views
                ' such as sys.databases, which ComprobarSiBDRegistrada relies on.
                Return New zTableAdapter(Cadconex)
            End Function

            Public Function PuedoConectarConBD() As Boolean
                ' Proves connectivity by running a real statement on the target database instead
                ' of only opening it. Error messages are suppressed, so a failure just yields
                ' False, and each successful check also turns AUTO_CLOSE off.
                Dim taux As New zTableAdapter(CadenaConexionBD)
                taux.MostrarMensajesError = False
                ' The ']' is doubled so the name stays inside the brackets: a]b becomes [a]]b].
                Dim sQ As String = "ALTER DATABASE [" & Replace(Me.BaseDatosConexion, "]", "]]") & "] SET AUTO_CLOSE OFF"
                Dim nr As Integer
                ' nr receives the affected-row count and is not used; the result is
                ' EjecutarNonQuery's success flag.
                Return taux.EjecutarNonQuery(nr, sQ)
            End Function


            Public Function DameConexionSqlAbierta() As SqlClient.SqlConnection
                Dim Cadconex As String = Me.CadenaConexionMaster
                ' The caller owns the returned open connection and must close it. Nothing means it
                ' could not be opened, even after the login repair.
                Dim conexx As New SqlClient.SqlConnection(Cadconex)
                Try
                    conexx.Open()
                    Return conexx
                Catch ex As SqlClient.SqlException
                    ' Revisar el código de error para determinar qué es el problema.
                    ' Aparece cuando el usuario no se ha podido loggear en el servidor
                    ' Creo que se da también cuando se ha creado ya el usuario pero no está activado en el servidor
                    Try
                        ' A non-empty string is the error message from the login creation, so the
                        ' retry is skipped. An empty string means the logins were created or
                        ' already existed.
                        If Me.CrearUsuarioConexConError(5).Length > 0 Then
                            Return Nothing
                        End If
                    Catch ex2 As Exception
                        Return Nothing
                    End Try
                    Try
                        ' This is the second and last attempt on the same connection object; there
                        ' is no loop.
                        conexx.Open()
                        Return conexx
                    Catch ex2 As Exception
                        Return Nothing
                    End Try
                Catch ex As Exception
                    Return Nothing
                End Try
            End Function

            Public Function ExisteUsuarioConexv37() As Boolean
                ' Probes as the fixed login sa with a 5-second timeout. Only UserID is changed, so
                ' the password is whatever the master string carried. Any failure returns False,
                ' so "cannot check" looks the same as "login absent".
                Dim Cadconex As String = Me.CadenaConexionMaster
                Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder(Cadconex)
                builder.ConnectTimeout = 5
                builder.UserID = "sa"
                Cadconex = builder.ToString

                Try
                    Using conexx As New SqlClient.SqlConnection(Cadconex)
                        conexx.Open()

                        zClsAplicacion.Sql.DesactivaPooling()
                        Dim sq As String
                        sq = "USE [master]"
                        Dim cmm As New SqlClient.SqlCommand(sq, conexx)
                        cmm.ExecuteNonQuery()

                        ' Counts only enabled SQL-authentication logins; a disabled login with the
                        ' same name counts as absent.
                        sq = "select Count(*) from sys.sql_logins where name = @name AND is_disabled=0"
                        cmm = New SqlClient.SqlCommand(sq, conexx)
                        ' A Nothing user is sent as an empty name.
                        cmm.Parameters.AddWithValue("@name", If(Me.Usuario, ""))
                        Dim res As Integer = CInt(cmm.ExecuteScalar)
                        ' Si es cero no existe
                        Return (res > 0)
                    End Using
                Catch ex As Exception

                End Try
                Return False
            End Function

            ''' <summary>
            ''' Crea el usuario en la tabla
            ''' Los usuarios de conexiones a desarrollo o externos dejaran de tener privilegios
            ''' Los usuarios de UserNET tendran privilegios sysadmin para poder hacer copias de seguridad en rutas sin privilegios y cerrar conexión con las BBDD
            ''' </summary>
            ''' <returns></returns>
            Public Function CrearUsuarioConexConError() As String
                ' 5 segundos de timeout en la conexion
                Return CrearUsuarioConexConError(5)
            End Function
            ''' <summary>
            ''' Connects to master as sa with PasswordDefecto37 and the given timeout. It returns ""
            ''' on success and the exception message on any failure, and DameConexionSqlAbierta
            ''' treats any non-empty result as failure.
            ''' </summary>
            Private Function CrearUsuarioConexConError(ByVal TimeoutSeconds As Integer) As String
                Dim Cadconex As String = Me.CadenaConexionMaster
                Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder(Cadconex)
                builder.ConnectTimeout = TimeoutSeconds
                builder.UserID = "sa"
                builder.Password = PasswordDefecto37()
                Cadconex = builder.ToString

                ' This is set after Cadconex was already built, so the first sa connection keeps
                ' TimeoutSeconds. The builder, which is reused for ConexSA and passed to
                ' CrearUsuarioV37, now produces 20-second connections.
                builder.ConnectTimeout = 20
                Try
                    Using conexx As New SqlClient.SqlConnection(Cadconex)
                        conexx.Open()

                        '  Hacemos esta prueba para saber si los usuarios estan activos ya en el servidor
                        '  Mirar :
                        '            https://docs.microsoft.com/en-us/sql/relational-databases/security/enable-sql-authentication?view=sql-server-2017

                        zClsAplicacion.Sql.DesactivaPooling()
                        Dim sq As String
                        sq = "USE [master]"
                        Dim cmm As New SqlClient.SqlCommand(sq, conexx)
                        cmm.ExecuteNonQuery()

                        sq = "select Count(*) from sys.sql_logins where name = @name AND is_disabled=0"
                        cmm = New SqlClient.SqlCommand(sq, conexx)
                        cmm.Parameters.AddWithValue("@name", If(Me.Usuario, ""))
                        Dim res As Integer = CInt(cmm.ExecuteScalar)
                        ' Si es cero no existe
                        If res > 0 Then
                            ' The configured login is already active, so only the default login is
                            ' ensured before returning success.
                            CrearUsuarioV37(conexx, builder)
                            Return ""
                        End If

                        ' En versiones anteriores a la 37 el usuario y la contraseña eran diferentes
                        ' a los actuales
                        ' Para el paso de una version a otra hay que conectarse como sa
                        ' La conexion debe ser con el mismo servidor que indica la cadena de conexion
                        ' y con el puerto indicado.

                        Using ConexSA As New SqlClient.SqlConnection(builder.ToString)
                            ConexSA.Open()
                            Dim QSA As String
                            ' CREATE LOGIN takes no parameters, so the values are escaped inline:
                            ' ']' is doubled inside the bracketed name and "'" is doubled inside
                            ' the N'' literal, so the password O'Neil becomes N'O''Neil'.
                            ' CHECK_POLICY and CHECK_EXPIRATION are off, so the password policy
                            ' and expiry do not apply.
                            QSA = String.Format("CREATE LOGIN [{0}] WITH PASSWORD=N'{1}', DEFAULT_DATABASE=[master], CHECK_EXPIRATION=OFF, CHECK_POLICY=OFF", Replace(Me.Usuario, "]", "]]"), Replace(Me.Password, "'", "''"))
                            Dim cmm2 As New SqlClient.SqlCommand(QSA, ConexSA)
                            cmm2.ExecuteNonQuery()
                            QSA = String.Format("ALTER SERVER ROLE [sysadmin] ADD MEMBER [{0}]", Replace(Me.Usuario, "]", "]]"))
                            cmm2 = New SqlClient.SqlCommand(QSA, ConexSA)
                            Try
                                ' A failure to add the login to sysadmin is ignored; the login
                                ' already exists, so the method carries on and reports success.
                                cmm2.ExecuteNonQuery()
                            Catch ex2 As Exception
                            End Try

                            ConexSA.Close()

                        End Using

                        ' Runs only after the configured login exists, whether it was found or
                        ' just created.
                        CrearUsuarioV37(conexx, builder)

                        conexx.Close()
                    End Using
                Catch ex As Exception
                    Return ex.Message
                End Try
                Return ""
            End Function

            Private Sub CrearUsuarioV37(ByVal ConexionSA As SqlClient.SqlConnection, ByVal Builder As SqlClient.SqlConnectionStringBuilder)

                ' Uses ConexionSA only for the existence check and opens a fresh connection from
                ' Builder for the creation. Every exception is swallowed, so the caller cannot
                ' tell whether it worked.
                Try
                    Dim UsuBD37 As String = UsuarioDefecto37()
                    zClsAplicacion.Sql.DesactivaPooling()
                    ' Veo que pasa con el BDP es que se hereda la conexión y hay que comprobar que la conexión sea la del usuario sa
                    ' y no la del usuario nuevo

                    ' Comprobamos si el usuario ya existe y está activo
                    Dim ComprobarContraseAnt As String = "select Count(*) from sys.sql_logins where name = @name AND is_disabled=0"
                    Dim CommCtraseAnt As New SqlClient.SqlCommand(ComprobarContraseAnt, ConexionSA)
                    CommCtraseAnt.Parameters.AddWithValue("@name", If(UsuBD37, ""))
                    Dim resPres As Integer = CInt(CommCtraseAnt.ExecuteScalar)
                    ' The default login is already present and enabled, so there is nothing to do.
                    If resPres > 0 Then
                        Return
                    End If

                    Using conexAnterior As New SqlClient.SqlConnection(Builder.ToString)
                        ' Creamos el usuario en SQLServer
                        conexAnterior.Open()
                        ' Escaped the same way as the configured login: ']' is doubled in the name
                        ' and "'" is doubled in the password literal.
                        Dim QSA2 As String = String.Format("CREATE LOGIN [{0}] WITH PASSWORD=N'{1}', DEFAULT_DATABASE=[master], CHECK_EXPIRATION=OFF, CHECK_POLICY=OFF", Replace(UsuBD37, "]", "]]"), Replace(PasswordDefecto37(), "'", "''"))
                        Dim cmm3 As New SqlClient.SqlCommand(QSA2, conexAnterior)
                        cmm3.ExecuteNonQuery()
                        QSA2 = String.Format("ALTER SERVER ROLE [sysadmin] ADD MEMBER [{0}]", Replace(UsuBD37, "]", "]]"))
                        cmm3 = New SqlClient.SqlCommand(QSA2, conexAnterior)
                        Try
                            cmm3.ExecuteNonQuery()
                        Catch ex3 As Exception

                        End Try
                        conexAnterior.Close()

                    End Using

                Catch ex4 As Exception

                End Try


            End Sub

            Public Function PuedoConectarConServerSQL() As Boolean
                ' May create logins as a side effect, because DameConexionSqlAbierta repairs
                ' logins when the first open fails. The connection is only opened and closed
                ' again, and an error on Close also returns False.
                Dim con As SqlClient.SqlConnection = Me.DameConexionSqlAbierta()
                If con Is Nothing Then
                    Return False
                End If
                Try
                    con.Close()
                    Return True
                Catch ex As Exception
                    Return False
                End Try
            End Function


            ''' <summary>
            ''' Comprobamos si podemos conectar con la BD
            ''' </summary>
            ''' <returns></returns>
            Public Function ComprobarConexionBD() As Boolean
                ' Uses the shared timeout. While shTimeoutConexion is still 0, the connection
                ' string's own timeout applies.
                Return ComprobarConexionBD(shTimeoutConexion)
            End Function

            ''' <summary>
            ''' Comprobamos si podemos conectar con la BD
            ''' </summary>
            ''' <returns></returns>
            Public Function ComprobarConexionBD(ByVal Timeout As Integer) As Boolean
                Dim Cadconex As String = Me.CadenaConexionBD
                ' Only values from 1 to 29 override the timeout.
                If Timeout > 0 And Timeout < TIMEOUT_CONEXION_MAX Then
                    Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder(Cadconex)
                    builder.ConnectTimeout = Timeout
                    Cadconex = builder.ToString
                End If
                Dim conx2 As New SqlClient.SqlConnection(Cadconex)
                Try
                    ' Opening and closing right away tests only reachability and credentials.
                    conx2.Open()
                    conx2.Close()
                    Return True

                Catch ex As Exception
                    Try
                        ' The last argument True appends, so each failure adds a block with a
                        ' separator line, a timestamp and the full exception text. A failure while
                        ' writing the log is ignored, so it never hides the False result.
                        Dim Path As String = zClsAplicacion.Rutas.Logs & "\ComprobacionConexionBD.log"
                        My.Computer.FileSystem.WriteAllText(Path, String.Format("{0} ******************************************{0} *** {1} -> {2} {0}", vbCrLf, DateTime.Now, ex.ToString), True)
                    Catch ex2 As System.Exception
                    End Try

                    Return False
                End Try
            End Function


            Public Shared Sub SetTimeoutConexion(ByVal nuevotimeout As Integer)
                ' Values outside 1 to 30 are ignored and the previous value stays. Because the
                ' field is Shared, a change affects later checks on every instance.
                If nuevotimeout > 0 And nuevotimeout <= TIMEOUT_CONEXION_MAX Then shTimeoutConexion = nuevotimeout

            End Sub

            ''' <summary>
            ''' Comprobamos si podemos conectar con la BD . Si no lo hacemos devolvemos el posible error.
            ''' </summary>
            ''' <returns></returns>
            Public Function ComprobarConexionBDConCadenaError() As String
                ' This wrapper and the next one differ only in the connection string they pass:
                ' the database string here, master in the next.
                Return ComprobarConexionBDConCadenaError(Me.CadenaConexionBD, shTimeoutConexion)
            End Function
            Public Function ComprobarConexionMasterConCadenaError() As String
                Return ComprobarConexionBDConCadenaError(Me.CadenaConexionMaster, shTimeoutConexion)
            End Function

            Private Function ComprobarConexionBDConCadenaError(ByVal Cadconex As String, ByVal timeout As Integer) As String
                ' Same steps as ComprobarConexionBD, but it returns "" on success and ex.Message
                ' on failure. It logs to the same file.
                If timeout > 0 And timeout < TIMEOUT_CONEXION_MAX Then
                    Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder(Cadconex)
                    builder.ConnectTimeout = timeout
                    Cadconex = builder.ToString
                End If

                Dim conx2 As New SqlClient.SqlConnection(Cadconex)
                Try
                    conx2.Open()
                    conx2.Close()
                Catch ex As Exception
                    Try
                        Dim Path As String = zClsAplicacion.Rutas.Logs & "\ComprobacionConexionBD.log"
                        My.Computer.FileSystem.WriteAllText(Path, String.Format("{0} ******************************************{0} *** {1} -> {2} {0}", vbCrLf, DateTime.Now, ex.ToString), True)
                    Catch ex2 As System.Exception
                    End Try

                    Return ex.Message
                End Try
                Return ""
            End Function

            Public Function ComprobarSiBDRegistrada() As Boolean
                ' The adapter is bound to master, so sys.databases lists every database on the
                ' server.
                Dim ta As zTableAdapter = Me.DameTableAdapterServer
                Dim dta As New DataTable
                ' The filter is plain text, so quotes in the database name are doubled: O'Brien
                ' becomes name='O''Brien'.
                Dim Filtro As String = String.Format("name='{0}'", Replace(Me.BaseDatosConexion, "'", "''"))
                ta.Fill(dta, "name", "sys.databases", Filtro, "", False, True, "")
                ' Any matching row means the database is registered on the server.
                If dta.Rows.Count > 0 Then Return True
                Return False
            End Function

            ' Private : las subclases no pueden utilizarla si no hacemos los World friendly
            Private Function DesTransformar(ByVal bx3() As Byte) As String
                ' Nothing gives "". The bytes come in pairs: even positions form the key bx and
                ' odd positions form the data ax.
                If bx3 Is Nothing Then Return ""
                Dim ut As Integer = bx3.GetUpperBound(0)
                ' ut is the number of pairs minus one. With 10 bytes the upper bound is 9, so
                ' ut=(9-1)\2=4, giving 5 pairs. With 9 bytes the upper bound is 8, so ut=3, giving
                ' 4 pairs, and the last byte is ignored.
                ut = (ut - 1) \ 2
                Dim ax(ut) As Byte
                Dim bx(ut) As Byte
                For i As Integer = 0 To ut
                    bx(i) = bx3(i * 2)
                    ax(i) = bx3(i * 2 + 1)
                Next
                ' The data half is reversed before the XOR, so the data byte from the last pair is
                ' combined with the key byte from the first pair.
                System.Array.Reverse(ax)
                For i As Integer = 0 To ut
                    ax(i) = ax(i) Xor bx(i)
                Next
                Return System.Text.Encoding.UTF8.GetString(ax)
            End Function

        End Class

        ''' <summary>
        ''' Names match the SQL Server recovery models SIMPLE and FULL.
        ''' </summary>
        Public Enum TipoRecoveryLog
            SIMPLE = 0
            FULL = 1
        End Enum
        ''' <summary>
        ''' Separates a database's data files from its log files.
        ''' </summary>
        Public Enum TipoFicheroBD
            Datos = 0
            Log = 1
        End Enum
        ''' <summary>
        ''' Field names mirror the columns of SQL Server's database file catalog views
        ''' (physical_name, name, type_desc, growth, is_percent_growth), plus sizes in KB.
        ''' </summary>
        Public Class DatosFicheroBD
            Public physical_name As String
            Public name As String
            Public type_desc As String
            Public SizeKB As Long
            Public MaxSizeKB As Long
            Public growth As Long
            Public is_percent_growth As Boolean

            ''' <summary>
            ''' Every field starts with a value, so readers never meet a Nothing string.
            ''' </summary>
            Public Sub New()
                Me.physical_name = ""
                Me.name = ""
                Me.type_desc = ""
                Me.SizeKB = 0
                Me.MaxSizeKB = 0
                Me.growth = 0
                Me.is_percent_growth = False
            End Sub

        End Class

    End Class


    Partial Public Class Conversion

        ''' <summary>
        ''' These events are Shared: handlers attach to the class, not to an instance, so one
        ''' subscription covers every conversion.
        ''' </summary>
        Public Shared Event ComprobarSiCancelar As ComprobarSiCancelarEventHandler
        Public Shared Event MostrarAvisoConRespuesta As MostrarAvisoConRespuestaEventHandler

        Private ListaTablas As ConjuntoTablas
        Private ReadOnly ListaTablasIni As New DataTable
        Private ReadOnly ListaTablasFin As New DataTable
        Private ReadOnly ListaTablasTransformar As New List(Of String)

        Private ReadOnly ListaTablasTransformaPorTramos As New List(Of String)

        Private Cini As ConexBdp
        Private Cfin As ConexBdp
        Private CinCopiasegu As Boolean
        Private CfinCopiasegu As Boolean
        Private CiniBorrar As Boolean
        Private CfinPreBorrar As Boolean

        Private WithEvents TaIni As zTableAdapter
        Private WithEvents TaFin As zTableAdapter

        ''' <summary>
        ''' The same index goes to the write adapter and to Cfin.BorrarBaseDatos on failure, so the
        ''' error paths delete what GetNuevoTableAdapterEscritura wrote to.
        ''' </summary>
        Private ReadOnly IndexConversion As Integer = 4
        Private ReadOnly OrdenTablas As New List(Of Integer)
        Private ReadOnly DTP As New DataTable
        Protected LogAvisos As ILog = New LogEnNULL
        ''' <summary>
        ''' Set by TransformaEntreVersiones before the conversion runs.
        ''' </summary>
        Protected RutaDatosClienteConversion As String = ""

#Region " Funciones a sobrecargar propias de cada versión ********************************************************************"

        ''' <summary>
        ''' Hooks for each version's subclass to override; the base versions return Nothing or do
        ''' nothing.
        ''' </summary>
        Overridable Function TransformacionesDeVersion(ByVal OC As Conversion, ByVal sTabla As String, ByVal DT As DataTable, ByVal Version As Integer) As String
            Return Nothing
        End Function
        Overridable Function TablaTransformadaYGrabada(ByVal OC As Conversion, ByVal sTabla As String, ByVal DT As DataTable, ByVal VersionInicial As Integer) As String
            Return Nothing
        End Function

        Overridable Sub ParametrosGlobales(ByVal OC As zClsAplicacion.Conversion)
        End Sub
        Overridable Sub ParametrosDeVersion(ByVal OC As zClsAplicacion.Conversion, ByVal Version As Integer)
        End Sub

        Overridable Sub DameEstructura(ByRef CD As ConjuntoTablas, ByVal EsConversion As Boolean)
        End Sub

        Overridable Sub PreProcesoBaseDatos(ByVal TaLectura As zTableAdapter, ByVal Vini As Integer, ByVal Vfin As Integer)
        End Sub
        Overridable Sub PostProcesoBaseDatos(ByVal C As ConexBdp, ByVal iConv As Integer, ByVal Vini As Integer, ByVal Vfin As Integer)
        End Sub

        Overridable Sub PostProcesoTabla(ByVal NombreTabla As String, ByVal C As ConexBdp, ByVal iConv As Integer, ByVal Vini As Integer, ByVal Vfin As Integer)
        End Sub

        ''' <summary>
        ''' TransformarDatos calls this after every run, whether it succeeded or failed.
        ''' </summary>
        Overridable Sub RegeneraBaseDatos(ByVal Vini As Integer, ByVal Vfin As Integer)
        End Sub

        ''' <summary>
        ''' transformamos ficheros externos. o borramos los subdirectorios temporales
        ''' El OC solo sirve para que sepa en que tarea estoy
        ''' </summary>
        ''' <param name="OC">El objeto conversión actual</param>
        ''' <param name="Version">La versión  inicial</param>
        Overridable Sub TransformarFicherosExternos(ByVal OC As zClsAplicacion.Conversion, ByVal Version As Integer)
        End Sub

#End Region ' Funciones a sobrecargar propias de cada versión ***************************************************************
#Region " Funciones de transformación de BBDD                                                              *****************"

        Public Function TransformaEntreVersiones(ByVal xCini As zClsAplicacion.ConexBdp, ByVal xCfin As zClsAplicacion.ConexBdp, ByVal xVersionIni As Integer, ByVal xVersionFin As Integer, Optional ByVal xCinCopiaSegu As Boolean = False, Optional ByVal xCfinCopiaSegu As Boolean = False, Optional ByVal xCiniBorrar As Boolean = False, Optional ByVal xCfinPreBorrar As Boolean = False, Optional ByVal RutaCopiaSeguridad As String = "") As String
            ' All settings are stored in fields first, because the progress form receives only Me.
            Me.Cini = xCini
            Me.Cfin = xCfin
            Me.VersionIni = xVersionIni
            Me.VersionFin = xVersionFin
            Me.CinCopiasegu = xCinCopiaSegu
            Me.CfinCopiasegu = xCfinCopiaSegu
            Me.CiniBorrar = xCiniBorrar
            Me.CfinPreBorrar = xCfinPreBorrar

            ' Without a backup path, the client data path from Rutas is used. Otherwise a
            ' DatosCliente subfolder of that path is used, so "D:\Copia" gives
            ' "D:\Copia\DatosCliente".
            If String.IsNullOrEmpty(RutaCopiaSeguridad) Then
                RutaDatosClienteConversion = Rutas.DatosClientes
            Else
                RutaDatosClienteConversion = RutaCopiaSeguridad & "\DatosCliente"
            End If


            zClsAplicacion.OcultarSplash()

            ' Runs before the confirmation dialog, so cancelling there still leaves the target
            ' database deleted.
            If Me.CfinPreBorrar Then Me.Cfin.BorrarBaseDatos()

            ' The text gets a double line break as {0} plus the two versions. Cancel is the
            ' default button, and cancelling restores the splash and returns the same cancel text
            ' that TransformarDatos uses.
            If zInterCU.MessageBoxRENVEREL(String.Format(Traduc(6225), vbCrLf + vbCrLf, VersionIni, VersionFin), "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Grande) = DialogResult.Cancel Then
                zClsAplicacion.MostrarSplash()
                Return Traduc(6227)
            End If

            Dim RetornoError As String
            Using OFormProgreso As New zFormConversion
                ' The progress form returns "" on success and the error text otherwise.
                RetornoError = OFormProgreso.VisualizaProgresoConversion(Me)
            End Using

            If RetornoError = "" Then
                zInterCU.MessageBoxOk(Traduc(5280), , zMsgBox.EstiloBasico.Medio)
            Else
                zInterCU.MessageBoxOk(Traduc(3621) & " " & RetornoError, , zMsgBox.EstiloBasico.Medio)

                ' On error, the partly written target database is deleted at IndexConversion.
                Cfin.BorrarBaseDatos(IndexConversion)
            End If

            ' The splash is restored on both outcomes.
            zClsAplicacion.MostrarSplash()

            Return RetornoError
        End Function

#End Region
#Region " Funciones publicas para hacer tunning de la BBDD                                                 *****************"

        Public Function TransformarDatos() As String
            Dim sErr As String = zTransformaTemporalEntreVersiones()
            ' The second stage runs only when the first one returned "".
            If sErr = "" Then sErr = zTransformaBdTemporalEnDefinitiva()

            ' Cancellation overrides any earlier result, even success, so a cancelled run is
            ' reported and cleaned up as a failure.
            If zHayQueCancelar() Then
                sErr = Traduc(6227)
            End If

            If Not sErr = "" Then
                RaiseEvent MostrarMensaje(Traduc(6228))
                ' Any error deletes the target database at IndexConversion, the same index used
                ' for writing.
                Cfin.BorrarBaseDatos(IndexConversion)
            End If

            Try
                ' Always runs, whatever the result. Its exceptions are shown through
                ' MostrarMensaje instead of being thrown, so sErr is still returned.
                RegeneraBaseDatos(VersionIni, VersionFin)
            Catch ex As Exception
                RaiseEvent MostrarMensaje(ex.Message)
            End Try

            Return sErr
        End Function
        Public Function GetNuevoTableAdapterEscritura() As zTableAdapter
            ' Each call creates a new adapter writing to Cfin at IndexConversion.
            Return New zTableAdapter(Cfin, IndexConversion)
        End Function

#End Region    ' Funciones publicas para hacer tunning de la BBDD ************************************************************


    End Class


End Class
