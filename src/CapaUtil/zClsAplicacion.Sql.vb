Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Threading
Imports System.ComponentModel
Imports System.Net.Sockets
Imports Newtonsoft.Json
Imports BrabeRo
Imports System.Security.Cryptography
Imports AbcnetDualLib
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports System.ServiceModel.Web
Partial Public Class zClsAplicacion

    Partial Public Class Sql


        ''' <summary>
        ''' Cierra las conexiones activas de la aplicación
        ''' </summary>
        Public Shared Sub LimpiarConexiones()

            Try
                ' Every cached connection is closed before the dictionary is cleared. Clearing the
                ' pools afterwards makes later opens use new physical connections. An exception
                ' anywhere here skips the remaining steps without reporting.
                SyncLock mListaConexionesPorThread
                For Each LC As List(Of SqlConnection) In mListaConexionesPorThread.Values
                    For Each C As SqlConnection In LC
                        C.Close()
                    Next
                Next
                mListaConexionesPorThread.Clear()
                End SyncLock
                DesactivaPooling()
            Catch ex As Exception

            End Try

            Application.DoEvents() 'hay un doevents importante porque si se llama a esta funcion despues de la primera conexion en el formPrincipal
            'el cerrar las otras conexion demasiado rapido impide hacer correctamente una operación con la primera en el mismo InitializationComplete

        End Sub


        Public Shared Sub InicializaTablaFormatosCampo()
            If TaFmtBD Is Nothing Then
                TaFmtBD = TablaFormatosCampo()
            End If
        End Sub
        ''' <summary>
        ''' Reloads unconditionally, so changes to the schema made after the first load become
        ''' visible to lookups.
        ''' </summary>
        Public Shared Sub ReInicializaTablaFormatosCampo()
            TaFmtBD = TablaFormatosCampo()
        End Sub


        ''' <summary>
        ''' Devuelve un boolean indicando si existe una columna en una tabla
        ''' </summary>
        ''' <param name="Tabla">Nombre de la tabla</param>
        ''' <param name="Columna">Nombre de la columna</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function ExisteColumnaEnTabla(Tabla As String, Columna As String) As Boolean
            ' Unlike the Fmt* methods, this does not load the format table. It returns False until
            ' InicializaTablaFormatosCampo or another lookup has filled it.
            If TaFmtBD Is Nothing Then
                Return False
            End If

            Dim Aux(1) As String
            Aux(0) = Tabla
            Aux(1) = Columna
            If TaFmtBD.Rows.Find(Aux) IsNot Nothing Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Devuelve el tamaño máximo que admite una columna en la BD
        ''' </summary>
        ''' <param name="Tabla">Nombre de la tabla</param>
        ''' <param name="Columna">Nombre de la columna</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function MaxLengthColumnaString(Tabla As String, Columna As String) As Integer
            Dim Max As Integer = 0
            If TaFmtBD Is Nothing Then
                Return Max
            End If

            Dim DatosFila As DataRow
            Dim Aux(1) As String
            Aux(0) = Tabla
            Aux(1) = Columna
            DatosFila = TaFmtBD.Rows.Find(Aux)
            If DatosFila Is Nothing Then
                Return Max
            End If
            ' Columns with no character length, such as numeric ones, hold DBNull here, and the
            ' conversion fails. The Catch turns that into 0.
            Try
                Max = DatosFila("CHARACTER_MAXIMUM_LENGTH")
            Catch ex As Exception
                Max = 0
            End Try
            Return Max
        End Function


        Enum EnumSqlnotif
            CreacionBDOk = 1
            EstructuraOFF = -2
            IdEstructuraIniIncorrecto = 3
        End Enum
        Private Enum TE 'códigos de ERROR
            OperacionCanceladaPorElUsuario = 0
            SinConexionConServidorSQL = 1
            BaseDeDatosNoRegistrada = 2
            SinConexionConBaseDeDatos = 3
            BaseDeDatosNoCompatible = 4
            ErrorAlCrearEstructuraSQL = 5
            ErrorAlRenombrarFicheros = 6
        End Enum
        Private Enum TA 'códigos de AVISO
            VamosADesatachar = 0
            VamosARenombrar = 1
            ErrorAlAtachar = 2
        End Enum


        Private Shared Function ControlDeVersiones(C As zClsAplicacion.ConexBdp, EstructuraCreada As Boolean) As String
            Dim Conex As SqlConnection
            Dim IdDatosConex As Integer
            Dim ultima_version As Integer, EstructuraSQLCreadaEnEsteMomento As Boolean
            Dim CrearEstructura As Boolean = False
            Dim Cadena As String

            Conex = C.DameConexionSqlAbierta
            EstructuraSQLCreadaEnEsteMomento = False
            ultima_version = Ultima_VersionDatos(EstructuraCreada)

            ' -1 from Ultima_VersionDatos means no usable database was found. None of the three
            ' version branches then applies, and the function returns "" without creating
            ' anything.
            If ultima_version <> -1 AndAlso mVersion < ultima_version Then
                Return Traducs.Traducs.Traduc(6304)
            End If
            ' Reached when the newest database found is older than this application. The data is
            ' converted from that version's database into the current version, and the transform
            ' result is returned as it is: an empty string means success. The later checks of this
            ' function are not reached.
            If ultima_version <> -1 AndAlso mVersion > ultima_version Then ' para periodo de vacaciones: NO TOCAR
                Dim ConexOrigen As ConexBdp
                Dim ConexDestino As ConexBdp
                Dim VerOrigen As Integer, VerDestino As Integer
                Dim sResultado As String
                ConexOrigen = New ConexBdp()
                ConexDestino = New ConexBdp()


                VerOrigen = ultima_version
                ConexDestino.CopiarParametros(ConexionActiva)
                ' Versions below 37 live on the V36 server. For them, the user, password and
                ' instance come from ObtenerConexV36, with fixed port 60011 and SQL Browser. For
                ' 37 or later, ConexDestino keeps the active connection's settings.
                If VerOrigen < 37 Then

                    Dim conexV36 As ConexBdp.ConexionSQL = ConexDestino.ConexSql.ObtenerConexV36()
                    ConexDestino.ConexSql.Usuario = conexV36.Usuario
                    ConexDestino.ConexSql.Password = conexV36.Password
                    ConexDestino.ConexSql.PuertoConexion = 60011
                    ConexDestino.ConexSql.TipoConexionDatos = ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser
                    ConexDestino.ConexSql.Instancia = conexV36.Instancia


                End If
                'Para la conexión DE ORIGEN utilizamos siempre la IP y dirección existentes de la ConexionActiva
                ConexDestino.BaseDatosConexion = CadenaNombreBD(ultima_version, CadenaEmpresaId(ultima_version))
                VerDestino = mVersion
                ConexOrigen.CopiarParametros(ConexionActiva)
                ' ConexDestino holds the old version's database name and goes in the first
                ' argument. ConexOrigen is a plain copy of the active connection.
                sResultado = ObjetoConversion.TransformaEntreVersiones(ConexDestino, ConexOrigen, VerOrigen, VerDestino, True, False, True, True, "")
                If sResultado <> "" Then
                    Cadena = sResultado
                Else
                    Cadena = ""
                End If
                Return Cadena
            End If
            If ultima_version <> -1 AndAlso mVersion = ultima_version Then
                'Estamos en la última versión de la BD
                IdDatosConex = Obtener_IdBaseDatos(ultima_version)
                ' A lower IdBaseDatos means the schema is behind this build, so a new database is
                ' restored from the template and converted. Obtener_IdBaseDatos returns -1 on any
                ' read failure, which also counts as lower whenever mIdDatos is not negative.
                If IdDatosConex < mIdDatos Then
                    EstructuraSQLCreadaEnEsteMomento = True
                    CrearEstructura = True
                End If
                If IdDatosConex = mIdDatos Then
                    EstructuraSQLCreadaEnEsteMomento = False
                End If
                If IdDatosConex > mIdDatos Then
                    'la cosa se pone fea. Esta aplicación no es compatible con la base de datos existente
                    Return Traducs.Traducs.Traduc(6305) 'Esta versión no es compatible con la base de datos más adelantada
                End If
            End If

            'No hay BDs o creamos una nueva BD?
            Dim nombreBDAux0 As String, nombreBDAux1 As String
            If EstructuraSQLCreadaEnEsteMomento = True Then
                nombreBDAux0 = CadenaNombreBD(-1, Nothing)
                nombreBDAux1 = CadenaNombreBD(ultima_version, Nothing)
                Dim Conexionstring As String
                Conexionstring = C.ConexSql.CadenaConexionMaster
                If CrearEstructura Then
                    ' The template is restored under the name "<BaseDatosConexion>-<mIdDatos>".
                    ' The "-" keeps Ultima_VersionDatos from treating it as a versioned database.
                    Dim uno_dos As EnumSqlnotif = CrearEstructuraSQL(Conex, C.BaseDatosConexion & "-" & mIdDatos)
                    If uno_dos = EnumSqlnotif.IdEstructuraIniIncorrecto Then
                        Return "Versión de 'estructura.ini' no coincide con idDatos de la aplicación. Obtenga datosgen"
                    ElseIf uno_dos <> EnumSqlnotif.CreacionBDOk Then
                        Return MsgError(TE.ErrorAlCrearEstructuraSQL)
                    End If
                    nombreBDAux0 = C.BaseDatosConexion & "-" & mIdDatos
                End If
                Dim mens As String
                Using frm As New FormConversionSINO
                    mens = frm.confirmar_conversion(Conexionstring, nombreBDAux0, nombreBDAux1, True, False)
                End Using
                If mens <> "" Then
                    Return mens
                End If

                ' The new IdBaseDatos is recorded only after the conversion form reports no error.
                mens = zClsConversionDatos.grabarID_actual(mIdDatos)
                If mens <> "" Then
                    Return mens
                End If

                'carga de la empresa
                Return ""


            Else
                'carga de la empresa
                Return ""
            End If
        End Function

        ''' <summary>
        ''' ajustar el tiemput de timeout de las conexiones sql.(defecto=4)
        ''' </summary>
        ''' <param name="nuevotimeout">(maximo 30) input</param>
        ''' <remarks>log</remarks>
        Public Shared Sub SetTimeoutConexion(nuevotimeout As Integer)
            ' Only 1 to 30 seconds are stored in shTimeoutConexion. The value given is still
            ' passed to ConexionSQL whatever its range.
            If nuevotimeout > 0 And nuevotimeout <= TIMEOUT_CONEXION_MAX Then
                shTimeoutConexion = nuevotimeout
            End If
            ConexBdp.ConexionSQL.SetTimeoutConexion(nuevotimeout)

        End Sub


        Private Shared Function MsgError(CodError As TE) As String
            ' This text is returned for any code not listed below.
            MsgError = Traducs.Traducs.Traduc(6312)

            Select Case CodError
                Case TE.OperacionCanceladaPorElUsuario
                    Return Traducs.Traducs.Traduc(6227)
                Case TE.SinConexionConServidorSQL
                    Return Traducs.Traducs.Traduc(6306)
                Case TE.BaseDeDatosNoRegistrada
                    Return Traducs.Traducs.Traduc(6307)
                Case TE.SinConexionConBaseDeDatos
                    Return Traducs.Traducs.Traduc(6308)
                Case TE.BaseDeDatosNoCompatible
                    Return Traducs.Traducs.Traduc(6309)
                Case TE.ErrorAlCrearEstructuraSQL
                    Return Traducs.Traducs.Traduc(6310)
                Case TE.ErrorAlRenombrarFicheros
                    Return Traducs.Traducs.Traduc(6311)
            End Select

        End Function
        Private Shared Function MsgAviso(CodAviso As TA) As String
            Dim msgavis As String
            Dim Sicontinuamos As String, quesehacons As String

            msgavis = Traducs.Traducs.Traduc(6317)
            Sicontinuamos = vbCrLf & vbCrLf & Traducs.Traducs.Traduc(4171) 'Si continuamos --> RIESGO DE PERDER TODOS TUS DATOS .
            quesehacons = vbCrLf & vbCrLf & Traducs.Traducs.Traduc(6313) '"Este programa va a realizar las siguientes acciones:"

            Select Case CodAviso
                Case TA.VamosADesatachar
                    msgavis = String.Format("{0}{1}{2}", Traducs.Traducs.Traduc(6314), quesehacons, Sicontinuamos) 'Este programa va a 'dessatachar' vuestra BBDD
                Case TA.VamosARenombrar
                    msgavis = String.Format("{0}{1}{2}", Traducs.Traducs.Traduc(6315), quesehacons, Sicontinuamos) 'Este programa va a renombrar vuestra BBDD
                ' This warning omits the list of actions and keeps only the risk text.
                Case TA.ErrorAlAtachar
                    msgavis = String.Format("{0}{1}", Traducs.Traducs.Traduc(6316), Sicontinuamos) 'Falla en el proceso de atachado de la base de datos.
            End Select
            Return msgavis
        End Function
        Private Shared Function Ultima_VersionDatos(EstructuraCreada As Boolean) As Integer
            '-----------------------------------------------------------------------
            'Nos dice la última versión de datos que hay en el sistema
            '-----------------------------------------------------------------------
            Dim nversion As Integer
            Dim l As New List(Of Integer)
            Dim tb As DataTable
            Dim nombre() As String
            'primera pasada con la información de la conexion actual
            tb = zClsHerramientasSQL.Obtener_InfoServer_Marca(ConexionActiva.ConexSql.CadenaConexionMaster, CadenaNombreBD_SinVersion(-1, Nothing))

            If EstructuraCreada Then
                'segunda pasada con la información de la V36
                Dim tb2 As DataTable
                tb2 = zClsHerramientasSQL.Obtener_InfoServer_Marca(ConexionActiva.ConexSql.ObtenerConexV36.CadenaConexionMaster, CadenaNombreBD_SinVersion(-1, Nothing))
                If tb2 IsNot Nothing AndAlso tb2.Rows.Count > 0 Then
                    'combinamos la informacion de las BB.DD.
                    If tb Is Nothing Then
                        tb = tb2
                    Else
                        tb.Merge(tb2)
                    End If
                End If
            End If

            If tb IsNot Nothing AndAlso tb.Rows.Count > 0 Then
                Dim rows As DataRow() = tb.Select()
                For Each dr As DataRow In rows
                    ' Only names with exactly three "_" parts count, and the third part must have
                    ' no "-". For example, "Abc_Gest_38" gives 38, while "Abc_Gest_38-5" and
                    ' "Abc_X_Gest_38" are ignored. CInt throws if the third part is not numeric.
                    nombre = dr.Item("name").ToString.Split("_")
                    If nombre.Length = 3 Then
                        If Not nombre(2).Contains("-") Then
                            nversion = CInt(nombre(nombre.Length - 1))
                            If Not l.Contains(nversion) Then
                                l.Add(nversion)
                            End If
                        End If
                    End If
                Next
                'ordenamos la lista
                l.Sort()
                ' When the V36 server was merged in and more than one version exists, the
                ' second-highest version is taken, not the highest. In both branches the result is
                ' -1 unless that database has a readable Version table.
                If EstructuraCreada AndAlso l.Count > 1 Then
                    'hay alguna BD v37 creada
                    If Obtener_IdBaseDatos(l.Item(l.Count - 2)) <> -1 Then
                        'en herramientas en la V37 existe la tabla version
                        Return l.Item(l.Count - 2)
                    End If
                ElseIf l.Count > 0 Then
                    If Obtener_IdBaseDatos(l.Item(l.Count - 1)) <> -1 Then
                        'en herramientas en la V37 existe la tabla version
                        Return l.Item(l.Count - 1)
                    End If
                End If
            End If


            Return -1
        End Function

        Public Shared Function Obtener_IdBaseDatos(ultima_version As Integer) As Integer
            Dim nombreBD As String, conexSQLBD As ConexBdp.ConexionSQL
            Dim conex As SqlConnection
            Dim ConexionString As String
            nombreBD = CadenaNombreBD(ultima_version, Nothing)
            ' Databases below version 37 are read through the V36 connection settings, and the
            ' rest through the active connection.
            If ultima_version < 37 Then
                conexSQLBD = New ConexBdp.ConexionSQL(mConexActiva.ConexSql.ObtenerConexV36())
            Else
                conexSQLBD = New ConexBdp.ConexionSQL(mConexActiva.ConexSql)
            End If
            conexSQLBD.BaseDatosConexion = nombreBD
            ConexionString = conexSQLBD.CadenaConexionBD
            conex = New SqlConnection(ConexionString)
            Try
                conex.Open()
                ' ExecuteScalar returns Nothing for an empty Version table, and CInt turns that
                ' into 0, not -1. A missing table, a NULL value or a failed connection gives -1.
                Return CInt((New SqlCommand("SELECT IdBaseDatos FROM Version", conex)).ExecuteScalar())
            Catch ex As Exception
                Return -1
            Finally
                conex.Close()
            End Try
        End Function

        ''' <summary>
        ''' Devuelve la cadena de conexión SQL de la BD de la conexión C de la base de datos nBD (Master=0, última=-1, penúltima=-2, etc)
        ''' </summary>
        ''' <param name="C">Conexión BDP</param>
        ''' <param name="nBD">-1 = última versión     0 = master    -2 = penúltima versión   ... etc</param>
        Public Shared Function CadenaConexion(C As ConexBdp, nBD As Integer) As String
            ' Nothing selects the active connection.
            If C Is Nothing Then C = mConexActiva
            Return C.ConexSql.CadenaConexionBD(nBD)
        End Function

        Public Shared Sub DesactivaPooling()
            SqlConnection.ClearAllPools()

        End Sub
        Public Shared Function DameConexionCompartida(CadenaConexion As String, ThreadID As Integer) As SqlConnection

            Dim conex As SqlConnection = Nothing
            Dim lconex As List(Of SqlConnection) = DameListaConexDelThread(ThreadID)

            ' A cached connection is reused only when its ConnectionString matches exactly.
            ' Otherwise a new, unopened connection is created and kept in the thread's list until
            ' LimpiarConexiones closes it.
            For Each SCnx As SqlConnection In lconex
                If SCnx.ConnectionString = CadenaConexion Then
                    conex = SCnx
                    Exit For
                End If
            Next

            If conex Is Nothing Then
                conex = New SqlConnection(CadenaConexion)
                lconex.Add(conex)
            End If
            Return conex

        End Function

        Private Shared Function DameListaConexDelThread(ThreadID As Integer) As List(Of SqlConnection)

            ' Locked so that two threads asking at the same time cannot both add an entry for one
            ' ThreadID.
            SyncLock mListaConexionesPorThread
                If Not mListaConexionesPorThread.ContainsKey(ThreadID) Then
                    Dim AuxList As New List(Of SqlConnection)
                    mListaConexionesPorThread.Add(ThreadID, AuxList)
                    Return AuxList
                Else
                    Return mListaConexionesPorThread.Item(ThreadID)
                End If
            End SyncLock

        End Function

        ''' <summary>
        ''' Devuelve el nombre de la BD de la aplicación Activa de la ultima version
        ''' </summary>
        Public Shared Function CadenaNombreBD() As String
            Return CadenaNombreBD(-1, Nothing)
        End Function
        ''' <summary>
        ''' Devuelve el nombre de la BD de la aplicación Activa
        ''' </summary>
        ''' <param name="nVersion">Versión (es necesario indicar -1 para usar la última versión)</param>
        ''' <param name="sIdEmpresa">Identificador de la empresa</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CadenaNombreBD(nVersion As Integer, sIdEmpresa As String) As String
            If nVersion = -1 Then nVersion = mVersion
            Return String.Format("{0}_{1}", CadenaNombreBD_SinVersion(nVersion, sIdEmpresa), nVersion)


        End Function
        Public Shared Function CadenaNombreBD_SinVersion(nVersion As Integer, sIdEmpresa As String) As String
            If nVersion = -1 Then nVersion = mVersion
            ' Company "1" is left out of the name. With mMarca "Abc", mAplicacionParaBD "Gest" and
            ' version 38, company "2" gives "Abc2_Gest_38" and company "1" gives "Abc_Gest_38".
            ' Ultima_VersionDatos relies on this three-part shape.
            If sIdEmpresa Is Nothing Then sIdEmpresa = CadenaEmpresaId(nVersion)
            If sIdEmpresa = "1" Then sIdEmpresa = "" ' para no mostrar esta información en la BD
            Return String.Format("{0}{1}_{2}", mMarca, sIdEmpresa, mAplicacionParaBD)
        End Function

        ''' <summary>
        ''' Comprueba la conexión a la base de datos indicada en la cadena de conexión
        ''' </summary>
        Public Shared Function Comprobar_ConexionBD(cadconex As String, Timeout As Integer) As Boolean
            ' Only 1 to 29 seconds override the timeout in the string. For 0 or 30 and above, the
            ' string's own Connect Timeout is kept.
            If (Timeout > 0) And (Timeout < TIMEOUT_CONEXION_MAX) Then
                Dim builder As System.Data.SqlClient.SqlConnectionStringBuilder
                builder = New System.Data.SqlClient.SqlConnectionStringBuilder(cadconex)
                builder.ConnectTimeout = Timeout
                cadconex = builder.ToString()
            End If

            Dim sqlCon As New SqlConnection(cadconex)
            Try
                sqlCon.Open()
                sqlCon.Close()
                Return True
            Catch ex As Exception
                ' A failure to write the log is ignored, so the result is still False.
                Try
                    'escribo el mensaje de error en un archivo para verlo "a posteriori" con gestorLogs
                    Dim archivo As String
                    archivo = Rutas.Logs + "\ComprobacionConexionBD.log"
                    ' Appended, not overwritten, so earlier failures stay in the log.
                    My.Computer.FileSystem.WriteAllText(archivo, String.Format("{0} ******************************************{0} *** {1} -> {2} {0}", vbCr + vbLf, Date.Now, ex.ToString), True)
                Catch ex2 As Exception
                End Try

                Return False
            End Try
        End Function

        Public Shared Function Comprobar_ConexionBD(cadconex As String) As Boolean
            Return Comprobar_ConexionBD(cadconex, shTimeoutConexion)
        End Function

        ''' <summary>
        ''' Returns "" when the connection opens, or the exception message when it does not. The
        ''' full exception goes to the log.
        ''' </summary>
        Public Shared Function Comprobar_ConexionBDConCadenaError(cadconex As String) As String
            If (shTimeoutConexion > 0) And (shTimeoutConexion < TIMEOUT_CONEXION_MAX) Then
                Dim builder As System.Data.SqlClient.SqlConnectionStringBuilder
                builder = New System.Data.SqlClient.SqlConnectionStringBuilder(cadconex)
                builder.ConnectTimeout = shTimeoutConexion
                cadconex = builder.ToString()
            End If

            Dim sqlCon As New SqlConnection(cadconex)
            Try
                sqlCon.Open()
                sqlCon.Close()
            Catch ex As Exception
                Try
                    'escribo el mensaje de error en un archivo para verlo "a posteriori" con gestorLogs
                    Dim archivo As String
                    archivo = Rutas.Logs + "\ComprobacionConexionBD.log"
                    My.Computer.FileSystem.WriteAllText(archivo, String.Format("{0} ******************************************{0} *** {1} -> {2} {0}", vbCr + vbLf, Date.Now, ex.ToString), True)
                Catch ex2 As Exception
                End Try

                Return ex.Message
            End Try
            Return ""
        End Function

        ''' <summary>
        ''' Creamos la estructura de la base de datos en SQLSERVER
        ''' </summary>
        ''' <returns>
        ''' CreacionBDOk: la base de datos se ha creado correctamente
        ''' IdEstructuraIniIncorrecto: Tiene la versión de estructura.ini incorrecta
        ''' EstructuraOFF: es incorrecta la estructura de ficheros, los ficheros se han tocado o ha fallado la restauración
        ''' </returns>
        ''' <remarks>
        '''   Proceso:
        '''   1. Comprueba que existen los ficheros Estructura.bak y Estructura.ini
        '''       SI NO EXISTEN: devuelve EstructuraOFF
        ''' </remarks>
        Public Shared Function CrearEstructuraSQL(conexion As SqlConnection, sBD As String) As EnumSqlnotif
            Dim Hs As New zClsHerramientasSQL()
            Dim sEstructuraBAK As String, sEstructuraINI As String
            Dim m As String

            sEstructuraBAK = ""
            sEstructuraINI = ""
            ' When UtilizarEnArranque returns True, the file existence and .ini checks below are
            ' skipped.
            If zClsDatosPrueba.UtilizarEnArranque(sEstructuraBAK, sEstructuraINI) = False Then
                'utilizamos los ficheros estructura.bak y estructura.ini
                sEstructuraBAK = Rutas.DatosGenerales + "\" + "Estructura.bak"
                sEstructuraINI = Rutas.DatosGenerales + "\" + "Estructura.ini"
                If (Not My.Computer.FileSystem.FileExists(sEstructuraINI)) OrElse (Not My.Computer.FileSystem.FileExists(sEstructuraBAK)) Then 'comprobamos la existencia de los ficheros
                    Return EnumSqlnotif.EstructuraOFF
                End If
                'Estará bien estructura.ini?
                Dim sestructura As String, tokens() As String
                sestructura = My.Computer.FileSystem.ReadAllText(sEstructuraINI)
                tokens = sestructura.Split("|")
                ' The .ini file must hold exactly two non-negative numbers separated by "|". The
                ' first must equal VersionSubversion()(0) and the second mIdDatosAplicacion(). A
                ' format problem gives EstructuraOFF, and a value mismatch gives
                ' IdEstructuraIniIncorrecto.
                If tokens.Length() <> 2 OrElse CDbl(tokens(0)) < 0 OrElse CDbl(tokens(1)) < 0 Then
                    Return EnumSqlnotif.EstructuraOFF
                End If
                If CDbl(tokens(0)) <> VersionSubversion()(0) OrElse CDbl(tokens(1)) <> mIdDatosAplicacion() Then
                    Return EnumSqlnotif.IdEstructuraIniIncorrecto
                End If
            End If
            'restauramos la BD

            Dim CadenaConex As String
            CadenaConex = ConexionActiva.ConexSql.CadenaConexionMaster

            ' Any message from the restore counts as failure. The test-data order is cleared only
            ' after a successful restore.
            m = Hs.RestaurarBD(sEstructuraBAK, Rutas.DatosClientes(-1, ""), CadenaConex, sBD, 0)
            If m <> "" Then
                Return EnumSqlnotif.EstructuraOFF
            End If

            zClsDatosPrueba.BorrarOrdenDeInstalarDatosPrueba()

            Return EnumSqlnotif.CreacionBDOk
        End Function

        Public Shared Sub FmtCampoBD(DatosFila As DataRow, Col As DataColumn)
            'Adapta un campo de una DataRow según las propiedades de ese campo en la base de datos


            Dim s As String, s1 As String, v As Decimal, v1 As Decimal

            If DatosFila.IsNull(Col) Then Exit Sub
            ' Only Decimal and String columns are adjusted. The value is written back only when it
            ' differs. The lookup uses the DataTable and column names, so they must match the
            ' database names.
            If Col.DataType Is GetType(Decimal) Then
                v = CType(DatosFila(Col), Decimal)
                v1 = FmtDecimalBD(v, DatosFila.Table.TableName, Col.ColumnName)
                If v1 <> v Then DatosFila(Col) = v1
            ElseIf Col.DataType Is GetType(String) Then
                s = CType(DatosFila(Col), String)
                s1 = FmtStringBD(s, DatosFila.Table.TableName, Col.ColumnName)
                If s1 <> s Then DatosFila(Col) = s1
            End If
        End Sub

        Public Shared Function FmtDecimalBD(v As Decimal, Tabla As String, Campo As String) As Decimal
            'Adapta un numero según las propiedades de la correspondiente columna en la base de datos

            Dim Scale, Precision As Integer
            Dim vf, Max, Min As Decimal

            Dim Aux(1) As String
            Dim DatosFila As DataRow
            ' The format table is loaded on first use. Later lookups see the schema as it was
            ' then, until ReInicializaTablaFormatosCampo reloads it.
            If TaFmtBD Is Nothing Then TaFmtBD = TablaFormatosCampo()
            Aux(0) = Tabla
            Aux(1) = Campo
            DatosFila = TaFmtBD.Rows.Find(Aux)
            If DatosFila IsNot Nothing Then
                Precision = DatosFila("NUMERIC_PRECISION") : Scale = DatosFila("NUMERIC_SCALE")
                vf = zDecimales.RoundRenverel(v, Scale, MidpointRounding.AwayFromZero)
                ' Example with precision 5 and scale 2: 1234.567 rounds to 1234.57, which reaches
                ' Max = 10^3 = 1000, so it becomes Max - Min = 1000 - 0.01 = 999.99. Negative
                ' values are bounded the same way, to Min - Max.
                Max = Math.Pow(10, Precision - Scale)
                Min = Math.Pow(10, -Scale)
                If vf >= Max Then vf = Max - Min
                If vf <= -Max Then vf = Min - Max
            Else
                vf = v
            End If
            Return vf
        End Function
        Public Shared Function FmtStringBD(s As String, Tabla As String, Campo As String) As String
            'Adapta una cadena según las propiedades de la correspondiente columna en la base de datos

            Dim Max As Integer

            Dim Aux(1) As String
            Dim DatosFila As DataRow
            If TaFmtBD Is Nothing Then TaFmtBD = TablaFormatosCampo()
            Aux(0) = Tabla
            Aux(1) = Campo
            DatosFila = TaFmtBD.Rows.Find(Aux)
            If DatosFila IsNot Nothing Then
                Max = DatosFila("CHARACTER_MAXIMUM_LENGTH")
                ' In INFORMATION_SCHEMA, CHARACTER_MAXIMUM_LENGTH is -1 for (n)varchar(max) and
                ' similar types, which have no length to trim to.
                If Max = -1 Then
                    Return s
                End If
                If s.Length > Max Then
                    Return s.Substring(0, Max)
                End If
            End If
            Return s
        End Function
        Public Shared Function TablaFormatosCampo() As DataTable
            'Obtiene las propiedades de las columnas de todas las tablas de la base de datos

            Dim zTa As New zTableAdapter()
            Dim TaAux As New DataTable
            Dim Cols(1) As DataColumn

            TaAux.Columns.Add("TABLE_NAME", GetType(String))
            TaAux.Columns.Add("COLUMN_NAME", GetType(String))
            TaAux.Columns.Add("DATA_TYPE", GetType(String))
            TaAux.Columns.Add("CHARACTER_MAXIMUM_LENGTH", GetType(Integer))
            TaAux.Columns.Add("NUMERIC_PRECISION", GetType(Integer))
            TaAux.Columns.Add("NUMERIC_SCALE", GetType(Integer))

            Cols(0) = TaAux.Columns("TABLE_NAME")
            Cols(1) = TaAux.Columns("COLUMN_NAME")
            ' The key is (TABLE_NAME, COLUMN_NAME), so every Rows.Find in this class must pass the
            ' table first and the column second. DataTable lookups ignore case unless
            ' CaseSensitive is set.
            TaAux.PrimaryKey = Cols
            Dim Campos As String = "TABLE_NAME,COLUMN_NAME,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE"

            zTa.Fill(TaAux, Campos, "INFORMATION_SCHEMA.COLUMNS", "", "", False, True, "")

            Return TaAux

        End Function
        Public Shared Sub PropiedadesCampoBD(Tabla As String, Campo As String, ByRef DataType As String, ByRef MaxLength As Integer, ByRef Scale As Integer, ByRef Precision As Integer)
            Dim Aux(1) As String
            Dim DatosFila As DataRow
            If TaFmtBD Is Nothing Then TaFmtBD = TablaFormatosCampo()
            Aux(0) = Tabla
            Aux(1) = Campo
            DatosFila = TaFmtBD.Rows.Find(Aux)
            If DatosFila IsNot Nothing Then
                MaxLength = 0 : Precision = 0 : Scale = 0
                DataType = DatosFila("DATA_TYPE")
                If Not DatosFila.IsNull("CHARACTER_MAXIMUM_LENGTH") Then MaxLength = DatosFila("CHARACTER_MAXIMUM_LENGTH")
                If Not DatosFila.IsNull("NUMERIC_PRECISION") Then Precision = DatosFila("NUMERIC_PRECISION")
                If Not DatosFila.IsNull("NUMERIC_SCALE") Then Scale = DatosFila("NUMERIC_SCALE")
                ' A zero length is read as a numeric column. Its width is the digits plus the
                ' decimals and one more for the separator. For example, precision 10 and scale 2
                ' give 10 + 2 + 1 = 13. If the column is not found, the ByRef values are left as
                ' the caller passed them.
                If MaxLength = 0 Then 'es numérico
                    MaxLength = Precision
                    If Scale > 0 Then MaxLength += Scale + 1
                End If
            End If
        End Sub
        Public Shared Function PropiedadesCampoBD_Activas(Tabla As String, Campo As String) As Boolean
            Dim Aux(1) As String
            Dim DatosFila As DataRow
            If TaFmtBD Is Nothing Then TaFmtBD = TablaFormatosCampo()
            Aux(0) = Tabla
            Aux(1) = Campo
            DatosFila = TaFmtBD.Rows.Find(Aux)
            If DatosFila IsNot Nothing Then
                Return True
            Else
                Return False
            End If

        End Function

        Public Shared Sub ConvierteNVARCHAR_en_VARCHAR()
            Dim zTa As New zTableAdapter()
            Dim TaAux As New DataTable
            Dim Cols(1) As DataColumn

            TaAux.Columns.Add("TABLE_NAME", GetType(String))
            TaAux.Columns.Add("COLUMN_NAME", GetType(String))
            TaAux.Columns.Add("CHARACTER_MAXIMUM_LENGTH", GetType(Integer))
            TaAux.Columns.Add("IS_NULLABLE", GetType(String))

            Dim Campos As String = "TABLE_NAME,COLUMN_NAME,CHARACTER_MAXIMUM_LENGTH,IS_NULLABLE"

            zTa.Fill(TaAux, Campos, "INFORMATION_SCHEMA.COLUMNS", "DATA_TYPE = 'nvarchar'", "TABLE_NAME,COLUMN_NAME", False, True, "")


            Dim Tabla As String, Campo As String, Max_length As String, scriptString As String

            For Each fila As DataRow In TaAux.Rows
                ' Names are bracketed with any "]" doubled, so unusual table or column names still
                ' form valid identifiers.
                Tabla = "[" & fila("TABLE_NAME").ToString.Replace("]", "]]") & "]"
                Campo = "[" & fila("COLUMN_NAME").ToString.Replace("]", "]]") & "]"
                Max_length = fila("CHARACTER_MAXIMUM_LENGTH").ToString
                If Max_length = "-1" Then Max_length = "max"
                Dim Nulo As String = If(fila("IS_NULLABLE").ToString = "YES", "NULL", "NOT NULL")

                ' Each nvarchar column becomes varchar of the same length, keeping its nullability. Every
                ' column is altered by its own statement, one after another.
                scriptString = $"ALTER TABLE {Tabla} ALTER COLUMN {Campo} varchar({Max_length}) {Nulo}"

                zTa.EjecutarEscalar(scriptString)
            Next


        End Sub
    End Class

    Partial Public Class Rutas
        Protected Shared mErroresInicializacion As String = "ERROR DE INICIALIZACIÓN DE RUTAS"

        Protected Shared mRutaAplicaciones() As String
        Protected Shared mDatosAplicacion As String = ""
        Public Sub New()

        End Sub
    End Class
End Class
