''' <summary>
''' Reads and writes three DsConexionesRemotas XML files in the folder given by
''' zClsAplicacion.Rutas.DatosAplicacion2: the list of connections to choose from, the single active
''' connection, and the line-control connection. ComprobarConexion tests one connection row step by
''' step (host name, SQL instance, database, a query, then the lock server through ClsWCF_Cliente)
''' and writes each result to an ILog. The names of the active and line-control files are built at
''' construction by zDesTransformar from byte arrays. When the instance is created with esLite True,
''' every file method skips the disk: reads return an empty dataset or Nothing, and writes do
''' nothing or return an empty string.
''' </summary>
Public Class clsFicherosConexion
    ''' <summary>
    ''' Either "Conex.ini" or, in single-connection mode, the same name as the active-connection
    ''' file.
    ''' </summary>
    Private mNombreFicheroConexiones As String
    Private mNombreFicheroConexionActiva As String
    Private mNombreFicheroConexionLineControl As String
    ''' <summary>
    ''' When True, every file method returns before building a path.
    ''' </summary>
    Private mEsLite As Boolean

    Public Sub New(ByVal ConexionDisponibleUnica As Boolean, ByVal esLite As Boolean)
        ' The chained constructor runs first, so the active-file name already exists when it is
        ' copied below; list and active row then share one file.
        Me.New("Conex.ini", esLite)
        If ConexionDisponibleUnica = True Then
            mNombreFicheroConexiones = mNombreFicheroConexionActiva
        End If
    End Sub

    ''' <summary>
    ''' Protected, so only derived classes can choose another list file name. The other two names
    ''' are fixed.
    ''' </summary>
    Protected Sub New(ByVal NombreFicheroConexiones As String, ByVal esLite As Boolean)
        mEsLite = esLite
        mNombreFicheroConexiones = NombreFicheroConexiones
        ' The names come from zDesTransformar and not from literals, so changing a file name means
        ' changing its byte array.
        mNombreFicheroConexionActiva = zDesTransformar({198, 11, 71, 250, 152, 52, 179, 156, 195, 28, 153, 141, 48, 62, 59, 175, 33, 64, 204, 73, 87, 69, 226, 254, 114, 170, 178, 213, 93, 246, 148, 40, 98, 133})
        mNombreFicheroConexionLineControl = zDesTransformar({177, 248, 86, 19, 101, 186, 40, 210, 231, 113, 30, 147, 252, 71, 211, 8, 125, 51, 145, 195})
    End Sub

    ' The file is read from the very name WriteXml wrote: ReadXml(String) goes through a URL,
    ' which on Mono turns the path's backslashes into folders and misses the file.
    Private Shared Sub LeerXml(ds As DataSet, fichero As String)
        Using st As IO.Stream = IO.File.OpenRead(fichero)
            ds.ReadXml(st)
        End Using
    End Sub

#Region "Conexiones Disponibles. Las conexiones predefinidas en múltiples BDs"
    ''' <summary>
    ''' Recupera de disco, de un fichero xml, las conexiones que se ofrecen para elegir
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConexionesDisponiblesRecuperar() As DsConexionesRemotas
        ' In Lite mode the caller gets an empty dataset, never Nothing.
        If mEsLite = True Then
            Return New DsConexionesRemotas
        Else
            Dim ds As New DsConexionesRemotas
            Try
                ' Folder and name are joined with a literal backslash.
                Dim ficheroconexion As String = String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexiones)
                ' A missing file gives an empty dataset, and any read error is swallowed, so ds is
                ' returned as it stands at that point.
                If My.Computer.FileSystem.FileExists(ficheroconexion) = True Then
                    LeerXml(ds, ficheroconexion)
                End If

            Catch ex As Exception
                'no hay nada que hacer

            End Try
            Return ds
        End If
    End Function

    ''' <summary>
    ''' Graba en disco, en un fichero xml, las conexiones disponibles
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConexionesDisponiblesGrabar(ByVal ds As DsConexionesRemotas) As String
        ' Success is signalled by an empty string and failure by the exception message, so callers
        ' test for a non-empty result.
        If mEsLite = True Then
            Return ""
        Else
            Try
                Dim ficheroconexion As String = String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexiones)
                ' WriteXml replaces any existing file with the whole dataset.
                ds.WriteXml(ficheroconexion)
                Return ""
            Catch ex As Exception
                Return ex.Message
            End Try
        End If
    End Function
#End Region

#Region "Conexio Activa. La conexion que se usa realmente"

    ''' <summary>
    ''' Recupera la conexion activa (almacenda en fichero xml, se supone que esto solo debe contener una linea)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function ConexionActivaDsRecuperar() As DsConexionesRemotas
        ' Unlike the list read, a missing or unreadable file gives Nothing here. An empty dataset
        ' comes back only in Lite mode.
        If mEsLite = True Then
            Return New DsConexionesRemotas
        Else
            Dim ds As New DsConexionesRemotas
            Dim ficheroconexion As String = String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexionActiva)
            If My.Computer.FileSystem.FileExists(ficheroconexion) = True Then
                Try
                    LeerXml(ds, ficheroconexion)
                    Return ds
                Catch ex As Exception
                    Return Nothing
                End Try
            Else
                Return Nothing
            End If
        End If
    End Function

    Public Function ConexionActivaRecuperar() As DsConexionesRemotas.ConexionesRemotasRow
        If mEsLite = True Then
            Return Nothing
        Else
            Dim ds As DsConexionesRemotas = ConexionActivaDsRecuperar()
            ' Select() with no filter returns all rows. Only the first is used and any further
            ' rows are ignored.
            If ds Is Nothing OrElse ds.ConexionesRemotas.Select.Length < 1 Then

                Return Nothing
            Else
                Return ds.ConexionesRemotas.Select()(0)
            End If
        End If
    End Function

    Public Sub ConexionActivaGrabar(ByVal dr As DsConexionesRemotas.ConexionesRemotasRow)
        If mEsLite = True Then

        Else
            ' A fresh dataset makes the written file hold just this row. ImportRow copies dr, so
            ' the row stays in its own table. Write errors are not caught here.
            Dim ds As New DsConexionesRemotas
            ds.ConexionesRemotas.ImportRow(dr)
            ds.WriteXml(String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexionActiva))
        End If

    End Sub

    ''' <summary>
    ''' The existence check means a second call finds no file and does nothing.
    ''' </summary>
    Public Sub ConexionActivaBorrar()
        If mEsLite = True Then

        Else
            Dim ficheroconexion As String = String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexionActiva)
            If My.Computer.FileSystem.FileExists(ficheroconexion) = True Then
                My.Computer.FileSystem.DeleteFile(ficheroconexion)
            End If
        End If
    End Sub
#End Region

#Region "Línea de Control."
    Public Sub ConexionLineControlGrabar(ByVal dr As DsConexionesRemotas.ConexionesRemotasRow)

        If mEsLite = True Then

        Else
            ' Same pattern as the active connection, but written to the line-control file.
            Dim ds As New DsConexionesRemotas
            ds.ConexionesRemotas.ImportRow(dr)
            ds.WriteXml(String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexionLineControl))
        End If
    End Sub

    Public Function ConexionLineControlRecuperar() As DsConexionesRemotas.ConexionesRemotasRow
        If mEsLite = True Then
            Return Nothing
        Else
            Dim ficheroconexion As String = String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexionLineControl)
            ' A missing file, a read error or a file with no rows all give Nothing.
            If My.Computer.FileSystem.FileExists(ficheroconexion) = True Then
                Try
                    Dim ds As New DsConexionesRemotas
                    LeerXml(ds, ficheroconexion)

                    If ds Is Nothing OrElse ds.ConexionesRemotas.Select.Length < 1 Then
                        Return Nothing
                    Else
                        Return ds.ConexionesRemotas.Select()(0)
                    End If
                Catch ex As Exception
                    Return Nothing
                End Try

            Else
                Return Nothing
            End If
        End If
    End Function


    ''' <summary>
    ''' Borra la conexion de la linea de control
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ConexionLineControlBorrar()
        If mEsLite = True Then

        Else
            Dim ficheroconexion As String = String.Format("{0}\{1}", zClsAplicacion.Rutas.DatosAplicacion2, mNombreFicheroConexionLineControl)
            If My.Computer.FileSystem.FileExists(ficheroconexion) = True Then
                My.Computer.FileSystem.DeleteFile(ficheroconexion)
            End If
        End If
    End Sub
#End Region

#Region "Propiedades Locales asociadas"
    ''' <summary>
    ''' Clears the log first, so it holds only this run. A failed step sets esmalo but the later
    ''' independent checks still run, and True means no step failed.
    ''' </summary>
    Public Function ComprobarConexion(ByVal LineaConexion As DsConexionesRemotas.ConexionesRemotasRow, ByVal log As ILog) As Boolean
        Dim cx As New zClsAplicacion.ConexBdp(LineaConexion)
        Dim esmalo As Boolean = False

        log.Borrar()
        log.AnyadirMensaje(String.Format("Conexión '{0}'", cx.DescripcionConexion))
        'con mensajes
        log.AnyadirMensaje("SQL ... ")
        If cx.ConexSql.TipoConexionDatos = zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta Then
            log.AnyadirMensaje(String.Format("SQL por puerto '{0}", cx.ConexSql.PuertoConexion))
        Else
            log.AnyadirMensaje(String.Format("SQL por instancia '{0}'", cx.ConexSql.Instancia))
        End If
        Dim Mensaje As String
        Try
            ' A host that resolves to zero addresses is marked as failed without a log line. A
            ' lookup exception is logged with its message.
            If System.Net.Dns.GetHostAddresses(cx.ConexSql.Maquina).Length > 0 Then
                log.AnyadirMensaje("Resolución nombre de máquina: OK")
                If zClsAplicacion.ConexBdp.EsMaquinaLAN(cx.ConexSql.Maquina) = True Then
                    log.AnyadirMensaje("Conexión LAN")
                Else
                    log.AnyadirMensaje("Conexión Remota")
                End If
            Else
                esmalo = True
            End If
        Catch ex As Exception
            log.AnyadirMensaje(String.Format("Resolución nombre de máquina: ERROR -> {0}", ex.Message))
            esmalo = True
        End Try
        ' The instance check runs whatever the host-name result was.
        Mensaje = cx.ConexSql.ComprobarConexionMasterConCadenaError
        If Mensaje <> "" Then
            log.AnyadirMensaje(String.Format("Conexión a instancia: ERROR -> {0}", Mensaje))
            esmalo = True
        Else
            log.AnyadirMensaje("Conexión a instancia: OK")
            ' The database is tried only after the instance answers, and the query test only after
            ' the database opens.
            Mensaje = cx.ConexSql.ComprobarConexionBDConCadenaError
            If Mensaje = "" Then
                log.AnyadirMensaje("Conexión a base de datos: OK")
                If cx.PuedoConectarConBD = True Then
                    log.AnyadirMensaje("Consulta en la base de datos: OK")
                Else
                    esmalo = True
                    log.AnyadirMensaje("Consulta en la base de datos: ERROR")
                End If
            Else
                esmalo = True
                log.AnyadirMensaje(String.Format("Conexión a base de datos: ERROR -> {0}", Mensaje))
            End If
        End If

        ' The lock server is tested regardless of the SQL results. The broadcast flag changes only
        ' the heading written to the log.
        Dim wcf_c As New ClsWCF_Cliente(cx.WCF_IPconexion, cx.WCF_PuertoConexion, "", "", "", "", cx.ClienteBroadcast_PuertoConexion)
        If cx.ClienteBroadcastActivo = True Then
            log.AnyadirMensaje("Servidor de bloqueos y Broadcast ... ")
        Else
            log.AnyadirMensaje("Servidor de bloqueos ... ")
        End If
        Mensaje = wcf_c.ProbarConexion
        If String.IsNullOrEmpty(Mensaje) = True Then
            log.AnyadirMensaje("Conexión: OK")
        Else
            log.AnyadirMensaje("Conexión: ERROR: " & Mensaje)
            esmalo = True
        End If
        ' Example: host resolves, instance fails so the database steps are skipped, lock server
        ' answers; the function returns False.
        Return Not esmalo
    End Function



#End Region

#Region "Metodo estático para desofuscar las conexiones"
    ''' <summary>
    ''' sacas byte key
    ''' sacas data
    ''' invertir vector data
    ''' hacer xor de data por la key
    ''' </summary>
    ''' <param name="bx3"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function zDesTransformar(ByVal bx3() As Byte) As String
        ' Nothing input returns at once without touching the arrays.
        If bx3 Is Nothing Then Return ""

        'sacas byte key
        Dim key(), data() As Byte
        Dim ca As Integer
        'ruta=key+data
        Dim nn As Integer = bx3.GetUpperBound(0) '(todo-2) /2
        ' Even positions feed key and odd positions feed data. With 34 bytes the upper bound is
        ' 33, so nn = 16 and each array gets 17 bytes. With 20 bytes: 19, nn = 9, 10 each. With an
        ' odd count such as 5: 4, nn = 1, 2 each, and the last byte is not read.
        nn = (nn - 1) \ 2
        ReDim key(nn), data(nn) 'tendran la misma longitud

        'sacas key
        For ca = 0 To nn
            key(ca) = bx3(2 * ca)
            data(ca) = bx3(2 * ca + 1)
        Next

        'invertir vector data
        Array.Reverse(data)

        'hacer xor de data por la key
        For ca = 0 To nn
            data(ca) = data(ca) Xor key(ca)
        Next


        ' The resulting bytes are read as UTF-8 text.
        Return System.Text.Encoding.UTF8.GetString(data)
    End Function
#End Region

End Class
