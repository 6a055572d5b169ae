''' <summary>
''' Copies a database into a freshly restored, uniquely named database and then hands it to
''' Hsql.CopiarBD for the BAK copy. Copiar restores the structure file, disables constraints on each
''' listed table, moves rows table by table through in-memory DataTables, re-enables constraints
''' with checking, copies the database to the folder and drops it. Subclasses choose the tables, the
''' folder and two hooks. Failures come back as the returned message, empty on success.
''' </summary>
Public MustInherit Class ClsCopiaTablaATablaBase
    Private ReadOnly mConexDestino As zClsAplicacion.ConexBdp.ConexionSQL
    Private ReadOnly mConexOrigen As zClsAplicacion.ConexBdp.ConexionSQL
    Private ReadOnly mFicheroEstructuraDestino As String
    Private WithEvents Hsql As New zClsHerramientasSQL
    Protected ReadOnly mLog As ILog

    Protected Sub New(ConexOrigen As zClsAplicacion.ConexBdp.ConexionSQL, ConexDestino As zClsAplicacion.ConexBdp.ConexionSQL, FicheroEstructuraDestino As String, log As ILog)
        mConexOrigen = ConexOrigen
        mConexDestino = ConexDestino
        mFicheroEstructuraDestino = FicheroEstructuraDestino

        Dim FechaHora As String = DateTime.Now.ToString("yyyyMMdd-HHmmss")
        ' The destination database name becomes the source name plus _yyyyMMdd-HHmmss, so restore,
        ' copy and drop all use this generated name.
        mConexDestino.BaseDatosConexion = mConexOrigen.BaseDatosConexion & "_" & FechaHora

        ' A null log is replaced by a LogEnNULL instance so mLog is never Nothing.
        If log Is Nothing Then log = New LogEnNULL
        mLog = log
    End Sub

    Public Function Copiar() As String
        Dim Mensaje As String = ""
        Dim dtTablas As New DataTable
        mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14537))

        'Comprobar conexión con BD origen
        If Not mConexOrigen.ComprobarConexionBD Then
            Mensaje = Traducs.Traducs.Traduc(14523)
            Return Mensaje
        End If

        mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14526) & " " & mConexDestino.BaseDatosConexion)
        Dim DirectoryInfoBakDestino As IO.DirectoryInfo = ObtenerDirectorioDestino()
        If Not DirectoryInfoBakDestino.Exists Then
            DirectoryInfoBakDestino.Create()
        End If
        zClsAplicacion.RemoteFileSystem.CreateDirectory(DirectoryInfoBakDestino.FullName)

        Dim ErrorRest As String = Hsql.RestaurarBD(mFicheroEstructuraDestino, DirectoryInfoBakDestino.FullName, mConexDestino.CadenaConexionMaster(), mConexDestino.BaseDatosConexion, 0)
        ' A non-empty string from RestaurarBD is treated as the error; nothing is copied and that
        ' string is returned as is.
        If ErrorRest.Length > 0 Then
            Mensaje = ErrorRest
        Else
            Try
                'Obtener lista de tablas desde el Origen
                mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14525))
                Dim ListaTablas As List(Of String) = ObtenerListaTablas(mConexOrigen)

                'desactivar constraints CHECK FK 
                mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14532))
                Dim Tabla2SQL As New zTableAdapter(mConexDestino)
                For Each NombTablaDest As String In ListaTablas
                    ' NOCHECK on every table before any rows go in lets tables load in list order
                    ' regardless of foreign-key dependencies between them.
                    Tabla2SQL.EjecutarEscalarInt(String.Format("ALTER table {0} NOCHECK constraint ALL", NombTablaDest))
                Next

                Dim TextoTabla1 As String = Traducs.Traducs.Traduc(14527)
                Dim TextoTabla2 As String = Traducs.Traducs.Traduc(14528)
                For Each NombTabla As String In ListaTablas
                    'copiar datos origen a memoria
                    Dim dtData1 As New DataTable
                    Dim Tabla1SQL As New zTableAdapter(mConexOrigen)
                    Dim TablaDestSQL As New zTableAdapter(mConexDestino)
                    mLog.AnyadirMensaje(TextoTabla1 & " " & NombTabla)
                    Tabla1SQL.Fill(dtData1, "*", NombTabla, "", "", False, True, "")
                    'copiar datos memoria a destino
                    For Each row As DataRow In dtData1.Rows
                        ' SetAdded marks each row as new so the destination Update sees rows to
                        ' insert instead of unchanged ones.
                        row.SetAdded()
                    Next

                    dtData1.TableName = NombTabla

                    mLog.AnyadirMensaje(TextoTabla2 & " " & NombTabla)

                    TablaDestSQL.Update(dtData1, "*", NombTabla)
                    dtData1.Dispose()
                Next

                ' The subclass hook runs after all data is loaded but while constraints are still
                ' off.
                AntesDeActivarConstraints(mConexDestino)

                'Activar constraints CHECK FK 
                mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14529))
                For Each NombTablaDest As String In ListaTablas
                    ' WITH CHECK re-validates the rows already copied; if that raises an
                    ' exception, the Catch drops the new database.
                    Tabla2SQL.EjecutarEscalar(String.Format("ALTER table {0} with check check constraint all", NombTablaDest))
                Next

                'Copiar BD Destino a BAK
                mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14530))
                Dim PathBak As String = DirectoryInfoBakDestino.FullName
                Dim sError As String = Hsql.CopiarBD(
                                mConexDestino.BaseDatosConexion, mConexDestino.CadenaConexionBD,
                                PathBak, mConexOrigen.BaseDatosConexion, 0)

                ' PathBak is the folder path, so the FileInfo handed to the hook names the folder,
                ' not a backup file.
                DespuesDeCrearBAK(New IO.FileInfo(PathBak))
                mLog.AnyadirMensaje(Traducs.Traducs.Traduc(14531))

                'Eliminar copia BD Destino
                Dim sError2 As String = Hsql.EliminarBD(mConexDestino.BaseDatosConexion, mConexDestino.CadenaConexionMaster)

                If sError.Length > 0 Then
                    Mensaje = sError
                    Return Mensaje
                End If

                If sError2.Length > 0 Then
                    Mensaje = sError2
                    Return Mensaje
                Else
                    mLog.AnyadirMensaje(Traducs.Traducs.Traduc(5085).ToUpper)
                End If

            Catch ex As Exception
                ' Any exception after the restore returns its message and tries to drop the
                ' restored database; the drop's own error string is ignored.
                Mensaje = ex.Message
                Hsql.EliminarBD(mConexDestino.BaseDatosConexion, mConexDestino.CadenaConexionMaster)
                Return Mensaje
            End Try
            Mensaje = ""
        End If

        Return Mensaje
    End Function

    Public MustOverride Function ObtenerDirectorioDestino() As System.IO.DirectoryInfo
    Public MustOverride Function ObtenerListaTablas(ConexOrigen As zClsAplicacion.ConexBdp.ConexionSQL) As List(Of String)
    Public MustOverride Sub AntesDeActivarConstraints(ConexDestino As zClsAplicacion.ConexBdp.ConexionSQL)
    Public MustOverride Sub DespuesDeCrearBAK(FicheroDelBak As IO.FileInfo)

    Private Sub Hsql_Estado_Copia(estado As String) Handles Hsql.Estado_Copia
        mLog.AnyadirMensaje(estado)
    End Sub

End Class
