Imports System.Data.SqlClient

' Members of zClsAplicacion.ConexBdp and ConexBdp.ConexionSQL that the callers use,
' written from their callers (connection file row, connection
' strings, database upkeep through zClsHerramientasSQL).
Partial Public Class zClsAplicacion

    Partial Public Class ConexBdp

        Partial Public Class ConexionSQL

            Public Property Maquina As String = ""
            Public Property PuertoConexion As Integer
            Public Property Instancia As String = ""
            Public Property Usuario As String = ""
            Public Property Password As String = ""
            Public Property TipoConexionDatos As EnumTipoConexionDatos = EnumTipoConexionDatos.TcpDirecta
            Public Property BaseDatosConexion As String = ""
            Public Property DescripcionConexion As String = ""
            ''' <summary>
            ''' Other databases of the same server, by index (CadenaConexionBD(index)).
            ''' </summary>
            Public Property SqlBD As String() = New String(9) {}

            Public Sub New()
            End Sub

            ''' <summary>
            ''' A connection by type, description, server and database (ServidorDePrecios, CapaDatosCocina).
            ''' </summary>
            Public Sub New(tipo As EnumTipoConexionDatos, descripcion As String, maquina As String, baseDatos As String)
                TipoConexionDatos = tipo
                DescripcionConexion = descripcion
                Me.Maquina = maquina
                BaseDatosConexion = baseDatos
            End Sub

            Public Sub New(c As ConexionSQL)
                Maquina = c.Maquina
                PuertoConexion = c.PuertoConexion
                Instancia = c.Instancia
                Usuario = c.Usuario
                Password = c.Password
                TipoConexionDatos = c.TipoConexionDatos
                BaseDatosConexion = c.BaseDatosConexion
                DescripcionConexion = c.DescripcionConexion
                SqlBD = CType(c.SqlBD.Clone, String())
            End Sub

            ''' <summary>
            ''' The SQL part of a row of the connection files (clsFicherosConexion); the files name no
            ''' database, so it is the application's (Sql.CadenaNombreBD), as the start's checks read it.
            ''' </summary>
            Public Sub New(dr As DsConexionesRemotas.ConexionesRemotasRow)
                BaseDatosConexion = Sql.CadenaNombreBD()
                If Not dr.IsIpDatosNull Then Maquina = dr.IpDatos
                If Not dr.IsPuertoDatosNull Then PuertoConexion = dr.PuertoDatos
                If Not dr.IsInstanciaSQLNull Then Instancia = dr.InstanciaSQL
                If Not dr.IsUsuarioNull Then Usuario = dr.Usuario
                If Not dr.IsPasswordNull Then Password = dr.Password
                If Not dr.IsTipoConexionDatosNull Then TipoConexionDatos = CType(dr.TipoConexionDatos, EnumTipoConexionDatos)
                If Not dr.IsDescripcionNull Then DescripcionConexion = dr.Descripcion
            End Sub

            ''' <summary>
            ''' A connection named by its callers (ServidorDePrecios, HerramientasSQL, CapaDatosCocina): type, description, server and
            ''' database; a port given means a direct TCP connection on that port.
            ''' </summary>
            Public Sub New(tipo As EnumTipoConexionDatos, descripcion As String, servidor As String, baseDatos As String, Optional puerto As Integer = 0)
                TipoConexionDatos = If(puerto > 0, EnumTipoConexionDatos.TcpDirecta, tipo)
                DescripcionConexion = descripcion
                Maquina = servidor
                BaseDatosConexion = baseDatos
                PuertoConexion = puerto
            End Sub

            Public Function CadenaConexionBD() As String
                Return CadenaConexionBD(BaseDatosConexion, True)
            End Function

            ''' <summary>
            ''' 0 (zMantenimiento's default) and -1 = this connection's database, -2 = the version
            ''' before, ...; a positive index names one of SqlBD.
            ''' </summary>
            Public Function CadenaConexionBD(IndiceBD As Integer) As String
                If IndiceBD = 0 OrElse IndiceBD = -1 Then Return CadenaConexionBD()
                If IndiceBD < 0 Then Return CadenaConexionBD(Sql.CadenaNombreBD(mVersion + IndiceBD + 1, Nothing), True)
                Return CadenaConexionBD(SqlBD(IndiceBD), True)
            End Function

            Public Function CadenaConexionBD(NombreBD As String, Pooling As Boolean) As String
                Dim cad As String
                If TipoConexionDatos = EnumTipoConexionDatos.TcpDirecta Then
                    cad = CadenaConexionSeguridadIxverenda(NombreBD)
                Else
                    Dim servidor As String = If(String.IsNullOrEmpty(Instancia), Maquina, Maquina & "\" & Instancia)
                    Dim b0 As New SqlConnectionStringBuilder
                    b0.DataSource = servidor
                    b0.InitialCatalog = NombreBD
                    If String.IsNullOrEmpty(Usuario) Then
                        b0.IntegratedSecurity = True
                    Else
                        b0.UserID = Usuario
                        b0.Password = Password
                    End If
                    cad = b0.ToString
                End If
                Dim b As New SqlConnectionStringBuilder(cad)
                b.Pooling = Pooling
                Return b.ToString
            End Function

            ''' <summary>
            ''' Los datos de conexión de las versiones anteriores a la 37: the files hold no
            ''' other server, so they are this connection's.
            ''' </summary>
            Public Function ObtenerConexV36() As ConexionSQL
                Return New ConexionSQL(Me)
            End Function

            ' The default login of version 37 is the one the connection file carries.
            Private Function UsuarioDefecto37() As String
                Return Usuario
            End Function

            Private Function PasswordDefecto37() As String
                Return Password
            End Function

        End Class

        Public Property ClienteBroadcastActivo As Boolean
            Get
                Return mClienteBroadcast_Activo
            End Get
            Set(value As Boolean)
                mClienteBroadcast_Activo = value
            End Set
        End Property

        Public Property ClienteBroadcast_PuertoConexion As Integer
            Get
                Return mClienteBroadcast_PuertoConexion
            End Get
            Set(value As Integer)
                mClienteBroadcast_PuertoConexion = value
            End Set
        End Property

        Public Shared Function EsFormatoIpLan(NombreOIPMaquina As String) As Boolean
            Dim ip As Net.IPAddress = Nothing
            If Not Net.IPAddress.TryParse(NombreOIPMaquina, ip) Then Return False
            Return IsPrivateIP(ip)
        End Function

        Public Shared Function EsMaquinaLAN(NombreOIPMaquina As String) As Boolean
            Return EsMaquinaLocal(NombreOIPMaquina) OrElse EsFormatoMaquinaLan(NombreOIPMaquina)
        End Function

        ''' <summary>
        ''' An empty name, ".", "(local)", "localhost", this machine's name or one of its
        ''' addresses.
        ''' </summary>
        Public Shared Function EsMaquinaLocal(NombreOIPMaquina As String) As Boolean
            If String.IsNullOrEmpty(NombreOIPMaquina) Then Return True
            Dim n As String = NombreOIPMaquina.Trim.ToLowerInvariant
            If n = "." OrElse n = "(local)" OrElse n = "localhost" OrElse n = Environment.MachineName.ToLowerInvariant Then Return True
            Dim ip As Net.IPAddress = Nothing
            If Not Net.IPAddress.TryParse(n, ip) Then Return False
            If Net.IPAddress.IsLoopback(ip) Then Return True
            Try
                Return Net.Dns.GetHostAddresses(Net.Dns.GetHostName).Contains(ip)
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Sub Desbloquear()
            If xBloqueoSoyElPrimero IsNot Nothing Then
                xBloqueoSoyElPrimero.Desbloquear()
                xBloqueoSoyElPrimero = Nothing
            End If
        End Sub

        Private Function NombreBD(IndiceBD As Integer) As String
            If IndiceBD = 0 OrElse IndiceBD = -1 Then Return BaseDatosConexion
            If IndiceBD < 0 Then Return Sql.CadenaNombreBD(mVersion + IndiceBD + 1, Nothing)
            Return SqlBD(IndiceBD)
        End Function

        Public Function BorrarBaseDatos(Optional IndiceBD As Integer = -1) As Boolean
            Return New zClsHerramientasSQL().EliminarBD(NombreBD(IndiceBD), ConexSql.CadenaConexionMaster) = ""
        End Function

        ''' <summary>
        ''' Backup of this connection's database into the backup folder as NombreCopia.bak; "" or
        ''' the error.
        ''' </summary>
        Public Function CopiaSeguridadBD(NombreCopia As String) As String
            Dim ruta As String = Rutas.CopiasSeguridad
            Return New zClsHerramientasSQL().CopiarBD(BaseDatosConexion, ConexSql.CadenaConexionMaster, ruta, NombreCopia)
        End Function

        Public Function RenombrarBD(NombreNuevo As String, IndiceBD As Integer) As String
            Return New zClsHerramientasSQL().RenombrarBD(NombreBD(IndiceBD), ConexSql.CadenaConexionMaster, NombreNuevo)
        End Function

        Public Function SetRecoveryLog(Tipo As TipoRecoveryLog, IndiceBD As Integer) As Boolean
            Dim h As New zClsHerramientasSQL()
            If Tipo = TipoRecoveryLog.SIMPLE Then
                Return h.SetRecoverySimple(NombreBD(IndiceBD), ConexSql.CadenaConexionMaster) = ""
            Else
                Return h.SetRecoveryFull(NombreBD(IndiceBD), ConexSql.CadenaConexionMaster) = ""
            End If
        End Function

        ''' <summary>
        ''' Drops the database of IndiceBD if it is there and restores the structure backup
        ''' (Sql.CrearEstructuraSQL) under its name; "" or the error.
        ''' </summary>
        Public Function CrearEstructuraBD(IndiceBD As Integer) As String
            Dim nombre As String = NombreBD(IndiceBD)
            If zClsHerramientasSQL.ExisteBd(nombre, ConexSql.CadenaConexionMaster) Then
                Dim e As String = New zClsHerramientasSQL().EliminarBD(nombre, ConexSql.CadenaConexionMaster)
                If e <> "" Then Return e
            End If
            Dim r As Sql.EnumSqlnotif = Sql.CrearEstructuraSQL(Nothing, nombre)
            If r <> Sql.EnumSqlnotif.CreacionBDOk Then Return r.ToString
            Return ""
        End Function

        Public Function CrearEstructuraSQL() As Boolean
            Return Sql.CrearEstructuraSQL(Nothing, BaseDatosConexion) = Sql.EnumSqlnotif.CreacionBDOk
        End Function

        Private Function FicheroDatosBD() As String
            Return IO.Path.Combine(Rutas.DatosAplicacion2, BaseDatosConexion & ".mdf")
        End Function

        Private Function FicheroLogBD() As String
            Return IO.Path.Combine(Rutas.DatosAplicacion2, BaseDatosConexion & "_log.ldf")
        End Function

        Public Function ExistenFicherosBD() As Boolean
            Return IO.File.Exists(FicheroDatosBD) OrElse IO.File.Exists(FicheroLogBD)
        End Function

        Public Function ExistenLosDosFicherosBD() As Boolean
            Return IO.File.Exists(FicheroDatosBD) AndAlso IO.File.Exists(FicheroLogBD)
        End Function

        ''' <summary>
        ''' Moves the database files aside (name + date) so a new structure can take their place.
        ''' </summary>
        Public Function RenombrarFicherosBD() As Boolean
            Dim sufijo As String = "_" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
            Try
                For Each f As String In {FicheroDatosBD(), FicheroLogBD()}
                    If IO.File.Exists(f) Then IO.File.Move(f, f & sufijo)
                Next
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function AtacharFicherosBD() As Boolean
            Dim nombre As String = Replace(BaseDatosConexion, "]", "]]")
            Dim sq As String = String.Format("CREATE DATABASE [{0}] ON (FILENAME = N'{1}'), (FILENAME = N'{2}') FOR ATTACH",
                                             nombre, Replace(FicheroDatosBD, "'", "''"), Replace(FicheroLogBD, "'", "''"))
            Return EjecutarEnMaster(sq) = ""
        End Function

        Public Function DesatacharFicherosBD() As Boolean
            Return zClsHerramientasSQL.DetacharBD(BaseDatosConexion, ConexSql.CadenaConexionMaster) = ""
        End Function

        ''' <summary>
        ''' The database answers and, where its name carries a data version (its last "_" part, as
        ''' Ultima_VersionDatos reads the names), it is this application's. A name without "_" (the
        ''' database a connection setting names, e.g. TpvNet) carries no version to compare.
        ''' </summary>
        Public Function ComprobarSiBaseDatosCompatible() As Boolean
            Try
                Using cn As New SqlConnection(ConexSql.CadenaConexionBD)
                    cn.Open()
                End Using
                Dim partes() As String = BaseDatosConexion.Split("_"c)
                Return partes.Length = 1 OrElse partes(partes.Length - 1) = mVersion.ToString
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Brings the database's compatibility level up to the server's; "" or the error.
        ''' Warnings go to mensajeAviso.
        ''' </summary>
        Public Function ComprobarTamanyoMaximoLog_y_NivelCompatibilidadSQL(ByRef mensajeAviso As String) As String
            mensajeAviso = ""
            Try
                Using cn As New SqlConnection(ConexSql.CadenaConexionMaster)
                    cn.Open()
                    Dim nivelServidor As Integer
                    Using cmd As New SqlCommand("SELECT compatibility_level FROM sys.databases WHERE name = @name", cn)
                        cmd.Parameters.AddWithValue("@name", "master")
                        nivelServidor = CInt(cmd.ExecuteScalar)
                    End Using
                    Dim nivelBD As Object
                    Using cmd As New SqlCommand("SELECT compatibility_level FROM sys.databases WHERE name = @name", cn)
                        cmd.Parameters.AddWithValue("@name", BaseDatosConexion)
                        nivelBD = cmd.ExecuteScalar
                    End Using
                    If nivelBD IsNot Nothing AndAlso Not IsDBNull(nivelBD) AndAlso CInt(nivelBD) < nivelServidor Then
                        ' ALTER DATABASE takes no parameters: the name is bracketed, the level is a number.
                        Using cmd As New SqlCommand(String.Format("ALTER DATABASE [{0}] SET COMPATIBILITY_LEVEL = {1}", Replace(BaseDatosConexion, "]", "]]"), nivelServidor), cn)
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                End Using
                Return ""
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        Private Function EjecutarEnMaster(sq As String) As String
            Try
                Using cn As New SqlConnection(ConexSql.CadenaConexionMaster)
                    cn.Open()
                    Using cmd As New SqlCommand(sq, cn)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                Return ""
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Class

End Class
