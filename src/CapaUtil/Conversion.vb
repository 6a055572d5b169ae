' Converts one source table into the target database schema, and also provides helpers for
' metadata, moving files and database start-up. zConvierteTablaProcesandoDataTablePorTramos reads
' the target columns with their .NET types and fills the shared DataTable DTP from the source
' adapter. zProcesaDataTablePorTramos then adds the missing target columns, runs
' TransformacionesDeVersion once per version step, bulk-writes the rows and calls
' TablaTransformadaYGrabada. The fields LcFinParcial, LcFinParcialSoloNombre, VersionIni and
' VersionFin carry state between those two methods, so they must be set before the second one
' runs. Other helpers read INFORMATION_SCHEMA, move files between folders and raise the shared
' events. The nested Sql class checks or prepares a remote or file-attached SQL database through
' Inicializar, asking the user before destructive steps.
Imports CapaRecursos
Imports CapaUtil.zClsAplicacion
Imports System.Data.SqlClient
Imports System.IO


Partial Public Class zClsAplicacion
    Partial Public Class Conversion


        ''' <summary>
        ''' Value a handler writes back through the ByRef parameter of
        ''' MostrarAvisoConRespuestaEventHandler.
        ''' </summary>
        Public Enum TipoRespuestaUsuario
            Aceptar
            Cancelar
        End Enum

        Delegate Sub MostrarMensajeEventHandler(s As String)
        ''' <summary>
        ''' Cancel is ByRef so a handler can ask the caller to stop, but the request only reaches
        ''' the caller when a variable is passed, as zLanzarProgreso does.
        ''' </summary>
        Delegate Sub MostrarProgresoEventHandler(s As String, ByRef Cancel As Boolean)
        Delegate Sub MostrarAvisoConRespuestaEventHandler(s As String, ByRef Respuesta As TipoRespuestaUsuario)
        Delegate Sub ComprobarSiCancelarEventHandler(ByRef b As Boolean)
        ''' <summary>
        ''' The events are Shared, so one handler receives messages from every Conversion instance.
        ''' </summary>
        Public Shared Event MostrarMensaje As MostrarMensajeEventHandler
        Public Shared Event MostrarProgreso As MostrarProgresoEventHandler

        ''' <summary>
        ''' Set to True when a table conversion starts; it goes back to False only on the successful
        ''' path of zConvierteTablaProcesandoDataTablePorTramos.
        ''' </summary>
        Private ProcesandoTablaPorTramos As Boolean

        ''' <summary>
        ''' Target table columns with their .NET types. It stays Nothing when the target table is
        ''' absent, and then zProcesaDataTablePorTramos adds no columns and writes nothing.
        ''' </summary>
        Private LcFinParcial As List(Of (String, Type))
        ''' <summary>
        ''' The same column names without types, built from LcFinParcial and handed to zBulkCopy as
        ''' its column list.
        ''' </summary>
        Private LcFinParcialSoloNombre As List(Of String)

        ''' <summary>
        ''' Transformations run for every version from VersionIni + 1 up to and including
        ''' VersionFin.
        ''' </summary>
        Private VersionIni As Integer
        Private VersionFin As Integer

        ''' <summary>
        ''' Returns "" on success, or the error text from the fill, a version step or the write.
        ''' </summary>
        Private Function zConvierteTablaProcesandoDataTablePorTramos(NombreTabla As String) As String


            Me.ProcesandoTablaPorTramos = True
            ' Cleared first so that, when the table is missing from the target, the columns from
            ' the previous table are not reused.
            Me.LcFinParcial = Nothing

            Me.TaIni.IntervaloEventoAddMasivo = 1000

            Me.TaFin.IntervaloEventoUpdateMasivo = 100

            ' Passing Nothing to a ByRef Boolean sends False in a temporary, so any cancel a
            ' handler sets here is discarded.
            RaiseEvent MostrarProgreso("", Nothing)

            ' Case-insensitive lookup in ListaTablasFin. When the table is not in the target, rows
            ' are still transformed but never written.
            If Me.zExisteTabla(Me.ListaTablasFin, NombreTabla) Then

                Me.LcFinParcial = Me.zColumnasDeLaTablaConTipo(NombreTabla, Me.TaFin)
                Me.LcFinParcialSoloNombre = Me.ConvertirListaNombre(Me.LcFinParcial)
            End If


            ' Loads every column of the source table into DTP. A failure is reported through
            ' ErrorDescripcion, not through an exception.
            Me.TaIni.FillMasivoConversores(Me.DTP, "*", NombreTabla, "", "", False, True, "")


            If Me.TaIni.ErrorDescripcion <> "" Then
                Return Me.TaIni.ErrorDescripcion
            End If

            Dim A As String = zProcesaDataTablePorTramos()

            If A <> "" Then Return A

            RaiseEvent MostrarProgreso("", Nothing)

            Me.ProcesandoTablaPorTramos = False


            Return ""

        End Function

        Private Function zProcesaDataTablePorTramos() As String

            Dim MsgError As String = ""

            ' Adds each target column that DTP lacks, typed by GetNetTypeFromSqlType, so the
            ' version steps can fill new columns before the write.
            If Me.LcFinParcial IsNot Nothing Then

                For Each cc In Me.LcFinParcial
                    If Not Me.DTP.Columns.Contains(cc.Item1) Then
                        Me.DTP.Columns.Add(cc.Item1, cc.Item2)
                    End If
                Next

            End If

            Dim i As Integer
            ' For example, VersionIni = 3 and VersionFin = 5 call the transformation with 4 and
            ' then with 5, and equal values call it not at all. Each step sees the output of the
            ' step before it.
            For i = Me.VersionIni + 1 To Me.VersionFin

                ' An exception becomes the message text, so the first failing version stops the
                ' loop in the same way a returned error does.
                Try
                    MsgError = TransformacionesDeVersion(Me, Me.DTP.TableName, Me.DTP, i)

                Catch ex As Exception
                    MsgError = ex.Message
                End Try

                If MsgError IsNot Nothing AndAlso MsgError <> "" Then
                    ' The translated prefix is formatted with the failing version number i and
                    ' followed by the detail text.
                    Return String.Format(Traducs.Traducs.Traduc(6283) & " ", i) & MsgError
                End If

            Next

            ' Writes only when there are rows and the target table exists. Otherwise it returns
            ' MsgError, which is "" or Nothing, and the caller's <> "" test treats both as success
            ' because VB compares Nothing as equal to "".
            If Me.DTP.Rows.Count > 0 AndAlso Me.LcFinParcial IsNot Nothing Then

                ' AcceptChanges turns every row Unchanged, which SetAdded requires; it throws on a
                ' row in any other state. Afterwards every row reaches zBulkCopy as Added.
                Me.DTP.AcceptChanges()

                'Marcamos todas las filas como añadidas
                For Each Dr As DataRow In Me.DTP.Select
                    Dr.SetAdded()
                Next

                ' Passes only the target column names as the column list.
                MsgError = Me.zBulkCopy(Me.DTP, Nothing, Me.LcFinParcialSoloNombre, Nothing)

                If MsgError IsNot Nothing AndAlso MsgError <> "" Then

                    Return String.Format("ERROR AL ESCRIBIR LA TABLA {0} ", Me.DTP.TableName) & MsgError
                End If

                Try

                    ' Post-processing runs once after the write and receives the starting version,
                    ' not each step.
                    MsgError = TablaTransformadaYGrabada(Me, Me.DTP.TableName, Me.DTP, Me.VersionIni)

                Catch ex As Exception

                    MsgError = ex.Message
                End Try

                If MsgError IsNot Nothing AndAlso MsgError <> "" Then

                    Return String.Format("ERROR AL POSTPROCESAR LA TABLA {0} ", Me.DTP.TableName) & MsgError
                End If

            End If

            Return MsgError


        End Function

        Private Sub zTablasDeLaBD(Ta As zTableAdapter, DDT As DataTable)

            ' Lists base tables only, which excludes views, ordered by name.
            Ta.Fill(DDT, "TABLE_NAME", "INFORMATION_SCHEMA.TABLES", "TABLE_TYPE = 'BASE TABLE'", "TABLE_NAME", False, True, "")

        End Sub

        Private Function zColumnasDeLaTabla(NombreTabla As String, Ta As zTableAdapter) As List(Of String)

            Dim DDT As New DataTable

            ' Doubling apostrophes keeps a table name containing ' inside the SQL string literal.
            Ta.Fill(DDT, "COLUMN_NAME", "INFORMATION_SCHEMA.COLUMNS", $"TABLE_NAME = '{Replace(NombreTabla, "'", "''")}'", "", False, True, "")

            Dim Lc As New List(Of String)

            For Each Dr As DataRow In DDT.Select
                Lc.Add(Dr(0).ToString)
            Next

            Return Lc

        End Function

        ''' <summary>
        ''' Pairs each column name with the type from GetNetTypeFromSqlType, in the order the query
        ''' returns them, since it has no ORDER BY.
        ''' </summary>
        Private Function zColumnasDeLaTablaConTipo(NombreTabla As String, Ta As zTableAdapter) As List(Of (String, Type))

            Dim DDT As New DataTable

            Ta.Fill(DDT, "COLUMN_NAME,DATA_TYPE", "INFORMATION_SCHEMA.COLUMNS", $"TABLE_NAME = '{Replace(NombreTabla, "'", "''")}'", "", False, True, "")

            Dim Lc As New List(Of (String, Type))

            For Each Dr As DataRow In DDT.Select
                Lc.Add((Dr(0).ToString, GetNetTypeFromSqlType(Dr(1).ToString)))
            Next

            Return Lc

        End Function

        Private Function GetNetTypeFromSqlType(sType As String) As Type

            ' DATA_TYPE values carry no length, so matching is on the bare lower-cased name. For
            ' example, "NVarChar" becomes "nvarchar" and maps to String, while unlisted types such
            ' as "geography" map to Object.
            sType = sType.ToLower

            Select Case sType
                Case "bigint" : Return GetType(Long)
                Case "binary" : Return GetType(Byte())
                Case "bit" : Return GetType(Boolean)
                Case "char" : Return GetType(String)
                Case "date" : Return GetType(DateTime) ' o DateOnly en .NET 6+
                Case "datetime" : Return GetType(DateTime)
                Case "datetime2" : Return GetType(DateTime)
                Case "datetimeoffset" : Return GetType(DateTimeOffset)
                Case "decimal" : Return GetType(Decimal)
                Case "varbinary(max))" : Return GetType(Byte())
                Case "float" : Return GetType(Double)
                Case "image" : Return GetType(Byte())
                Case "int" : Return GetType(Integer)
                Case "money" : Return GetType(Decimal)
                Case "nchar" : Return GetType(String)
                Case "ntext" : Return GetType(String)
                Case "numeric" : Return GetType(Decimal)
                Case "nvarchar" : Return GetType(String)
                Case "real" : Return GetType(Single)
                Case "rowversion" : Return GetType(Byte())
                Case "smalldatetime" : Return GetType(DateTime)
                Case "smallint" : Return GetType(Short)
                Case "smallmoney" : Return GetType(Decimal)
                Case "sql_variant" : Return GetType(Object)
                Case "text" : Return GetType(String)
                Case "time" : Return GetType(TimeSpan)
                Case "timestamp" : Return GetType(Byte()) ' lo mismo que rowversion
                Case "tinyint" : Return GetType(Byte)
                Case "uniqueidentifier" : Return GetType(Guid)
                Case "varbinary" : Return GetType(Byte())
                Case "varchar" : Return GetType(String)
                Case "xml" : Return GetType(String)
                Case Else : Return GetType(Object)
            End Select
        End Function


        ''' <summary>
        ''' Keeps the original column order, which the bulk copy receives as its column list.
        ''' </summary>
        Private Function ConvertirListaNombre(ListaNombreTipos As List(Of (String, Type))) As List(Of String)

            Dim Lc As New List(Of String)

            For Each kvp As (String, Type) In ListaNombreTipos
                Lc.Add(kvp.Item1)
            Next

            Return Lc
        End Function

        ''' <summary>
        ''' Overload that reads the names from an in-memory DataTable instead of querying the
        ''' database.
        ''' </summary>
        Private Function zColumnasDeLaTabla(DDT As DataTable) As List(Of String)

            Dim Lc As New List(Of String)

            For Each DC As DataColumn In DDT.Columns

                Lc.Add(DC.ColumnName)

            Next

            Return Lc

        End Function

        ''' <summary>
        ''' Returns the DDT columns that have no server default, plus the defaulted columns that
        ''' hold no DBNull in any row. For example, a defaulted column with one null row is left
        ''' out.
        ''' </summary>
        Private Function zColumnasNoNulasDeLaTabla(DDT As DataTable, NombreTabla As String, Ta As zTableAdapter) As List(Of String)

            Dim LcIni As New List(Of String)
            Dim LcFin As New List(Of String)

            Dim DDTFin As New DataTable
            ' COLUMN_DEFAULT <> 'NULL' is never true for a SQL NULL default, so only columns with
            ' a real default text come back.
            Ta.Fill(DDTFin, "COLUMN_NAME", "INFORMATION_SCHEMA.COLUMNS", $"TABLE_NAME = '{Replace(NombreTabla, "'", "''")}' AND COLUMN_DEFAULT <> 'NULL'", "", False, True, "")

            'Todas las columnas que tienen un valor por defecto
            For Each Dr In DDTFin.Select
                LcFin.Add(Dr(0).ToString)
            Next

            Dim B As Boolean
            For Each DC As DataColumn In DDT.Columns

                If LcFin.Contains(DC.ColumnName) = True Then

                    'La columna tiene un valor por defecto
                    'vemos si tiene valores NULOS
                    B = False
                    ' Stops at the first DBNull, because one null row is enough to exclude the
                    ' column.
                    For Each Dr As DataRow In DDT.Select
                        If Dr(DC) Is DBNull.Value = True Then
                            B = True
                            Exit For

                        End If

                    Next

                    If B = False Then
                        LcIni.Add(DC.ColumnName)
                    End If


                Else
                    'La columna no tiene valor por defecto por tanto
                    'debe estar informada
                    LcIni.Add(DC.ColumnName)
                End If


            Next

            Return LcIni

        End Function

        ''' <summary>
        ''' Gives each target column that has a server default an in-memory DataColumn default
        ''' chosen by its .NET type. Only the column name is used, not the default text, and types
        ''' other than the four listed keep their default.
        ''' </summary>
        Private Sub zValoresDefectoDeLaTabla(DDT As DataTable, NombreTabla As String, Ta As zTableAdapter)

            Dim DDTFin As New DataTable
            Dim DC As DataColumn
            Dim NombreCol As String

            Ta.Fill(DDTFin, "COLUMN_NAME,COLUMN_DEFAULT", "INFORMATION_SCHEMA.COLUMNS", $"TABLE_NAME = '{Replace(NombreTabla, "'", "''")}' AND COLUMN_DEFAULT <> 'NULL'", "", False, True, "")

            For Each Dr As DataRow In DDTFin.Select

                NombreCol = Dr(0).ToString

                If DDT.Columns.Contains(NombreCol) = True Then

                    DC = DDT.Columns(NombreCol)

                    If DC.DataType Is GetType(Boolean) Then
                        DC.DefaultValue = False
                    End If
                    If DC.DataType Is GetType(String) Then
                        DC.DefaultValue = ""
                    End If
                    If DC.DataType Is GetType(DateTime) Then
                        DC.DefaultValue = zSQL.FechaMinima()
                    End If
                    If DC.DataType Is GetType(Decimal) Then
                        DC.DefaultValue = 0D
                    End If
                End If


            Next

        End Sub

        ''' <summary>
        ''' Returns the intersection in LcFin order. For example, LcIni {A, B} and LcFin {B, C, A}
        ''' give {B, A}.
        ''' </summary>
        Private Function zMapeadoBulkCopy(LcIni As List(Of String), LcFin As List(Of String)) As List(Of String)

            Dim LC As New List(Of String)

            For Each C As String In LcFin
                If LcIni.Contains(C) = True Then LC.Add(C)
            Next

            Return LC

        End Function

        Private Function zExisteTabla(Dt As DataTable, NombreTabla As String) As Boolean

            For Each Fila_dr As DataRow In Dt.Select
                ' Compares the first column of each row with the name, lower-casing both, so
                ' "Clientes" matches "CLIENTES".
                If NombreTabla.ToLower = CStr(Fila_dr(0)).ToLower Then Return True
            Next

            Return False

        End Function


        ''' <summary>
        ''' Copies top-level files from CarpetaOld to CarpetaNew. Excepciones entries are suffixes
        ''' matched case-insensitively at the end of the full path, so ".log" keeps "a.LOG" in
        ''' place, and any list at all forces BorrarCarpetaOld to False so the folder survives.
        ''' </summary>
        Protected Sub zTraspasarFicherosEntreCarpetas(CarpetaOld As String, CarpetaNew As String, BorrarCarpetaOld As Boolean, Optional Excepciones() As String = Nothing)

            Dim spath As String
            Dim TraspasarFichero As Boolean

            With My.Computer.FileSystem

                ' Any exception ends the pass without a report and keeps whatever was already
                ' copied or deleted.
                Try


                    If .DirectoryExists(CarpetaOld) = False Then Exit Sub

                    If Excepciones IsNot Nothing Then
                        BorrarCarpetaOld = False
                    End If


                    For Each FileName As String In .GetFiles(CarpetaOld)

                        TraspasarFichero = True

                        If Excepciones IsNot Nothing Then

                            For Each WildCardOrExtensi As String In Excepciones


                                If FileName.EndsWith(WildCardOrExtensi, StringComparison.OrdinalIgnoreCase) Then
                                    TraspasarFichero = False
                                End If

                            Next

                        End If

                        If TraspasarFichero Then


                            spath = CarpetaNew & "\" & .GetName(FileName)
                            ' An existing destination file is never overwritten. With
                            ' BorrarCarpetaOld False, the source is deleted only after its copy,
                            ' so on a name clash the source stays.
                            If .FileExists(spath) = False Then

                                .CopyFile(FileName, spath)
                                If BorrarCarpetaOld = False Then .DeleteFile(FileName)
                            End If

                            ' With BorrarCarpetaOld True, the source is deleted whether or not it
                            ' was copied, and then the whole folder is removed.
                            If BorrarCarpetaOld Then .DeleteFile(FileName)
                        End If

                    Next

                    If BorrarCarpetaOld Then .DeleteDirectory(CarpetaOld, FileIO.DeleteDirectoryOption.DeleteAllContents)

                Catch ex As Exception

                End Try

            End With

        End Sub

        ''' <summary>
        ''' Moves top-level files that match any of the wildcards. A file whose name already exists
        ''' in CarpetaNew stays in CarpetaOld, and errors end the move silently.
        ''' </summary>
        Protected Sub zMoverFicheros(CarpetaOld As String, CarpetaNew As String, WildCards() As String)

            Dim spath As String

            With My.Computer.FileSystem

                Try

                    If .DirectoryExists(CarpetaOld) = False Then Exit Sub

                    For Each FileName As String In .GetFiles(CarpetaOld, FileIO.SearchOption.SearchTopLevelOnly, WildCards)

                        spath = CarpetaNew & "\" & .GetName(FileName)
                        If .FileExists(spath) = False Then

                            .CopyFile(FileName, spath)
                            .DeleteFile(FileName)
                        End If

                    Next


                Catch ex As Exception

                End Try

            End With

        End Sub


        ''' <summary>
        ''' VB lets only the declaring class raise an event, so derived classes go through these
        ''' wrappers.
        ''' </summary>
        Protected Sub zLanzarMensaje(s As String)
            RaiseEvent MostrarMensaje(s)
        End Sub
        ''' <summary>
        ''' Cancelar is passed on ByRef, so a value the handler sets reaches this method's caller.
        ''' </summary>
        Protected Sub zLanzarProgreso(s As String, ByRef Cancelar As Boolean)
            RaiseEvent MostrarProgreso(s, Cancelar)
        End Sub
    End Class

    Partial Public Class Sql

        Public Const TIMEOUT_CONEXION_DEFECTO As Integer = 5
        Private Const TIMEOUT_CONEXION_MAX As Integer = 30

        Private Shared ReadOnly mListaConexionesPorThread As New Dictionary(Of Integer, List(Of SqlConnection))

        Private Shared TaFmtBD As DataTable = Nothing
        ''' <summary>
        ''' Starts at TIMEOUT_CONEXION_DEFECTO.
        ''' </summary>
        Private Shared shTimeoutConexion As Integer = TIMEOUT_CONEXION_DEFECTO

        ''' <summary>
        ''' Returns "" when the database is usable, otherwise the MsgError text of the first failing
        ''' check or of a declined confirmation.
        ''' </summary>
        Public Shared Function Inicializar(C As zClsAplicacion.ConexBdp) As String

            Dim B As Boolean = False

            ' For a remote server, four checks run in order and the first failure is returned.
            ' Success returns "" without calling ControlDeVersiones.
            If C.EsConexionSqlRemota = True Then


                If C.PuedoConectarConServerSQL = False Then

                    Return MsgError(TE.SinConexionConServidorSQL)

                ElseIf C.ComprobarSiBDRegistrada = False Then

                    Return MsgError(TE.BaseDeDatosNoRegistrada)

                ElseIf C.PuedoConectarConBD = False Then

                    Return MsgError(TE.SinConexionConBaseDeDatos)

                ElseIf C.ComprobarSiBaseDatosCompatible = False Then

                    Return MsgError(TE.BaseDeDatosNoCompatible)

                End If

                Return ""

            End If

            If C.PuedoConectarConServerSQL = False Then

                Return MsgError(TE.SinConexionConServidorSQL)

            End If

            ' A registered database that connects goes to version control with B False. One that
            ' is registered but unreachable is detached after confirmation, and the file checks
            ' below then run.
            If C.ComprobarSiBDRegistrada = True Then
                'Ya está atachada a Sql, en su instancia

                If C.ConexSql.ComprobarConexionBD = True Then

                    Return ControlDeVersiones(C, B)

                Else
                    ' Button2 is No in a YesNo box, so pressing Enter declines the detach.
                    If MessageBoxSinSplash(MsgAviso(TA.VamosADesatachar), MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                         MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then

                        Return MsgError(TE.OperacionCanceladaPorElUsuario)

                    End If

                    C.DesatacharFicherosBD()

                End If

            End If

            ' No files creates a new structure. Files present but not both of them are renamed and
            ' then recreated after confirmation. Both files present means they are attached.
            If C.ExistenFicherosBD = False Then

                B = C.CrearEstructuraSQL

                If B = False Then

                    Return MsgError(TE.ErrorAlCrearEstructuraSQL)

                End If


            ElseIf C.ExistenLosDosFicherosBD = False Then

                If MessageBoxSinSplash(MsgAviso(TA.VamosARenombrar), MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                    MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then

                    Return MsgError(TE.OperacionCanceladaPorElUsuario)

                End If

                If C.RenombrarFicherosBD = False Then

                    Return MsgError(TE.ErrorAlRenombrarFicheros)

                End If

                B = C.CrearEstructuraSQL

                If B = False Then

                    Return MsgError(TE.ErrorAlCrearEstructuraSQL)

                End If


            Else
                ' A successful attach leaves B False. A failed one needs two confirmations before
                ' the files are renamed and the structure is recreated.
                If C.AtacharFicherosBD = False Then


                    If MessageBoxSinSplash(MsgAviso(TA.ErrorAlAtachar), MessageBoxButtons.YesNo, MessageBoxIcon.Warning,
                                     MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then

                        Return MsgError(TE.OperacionCanceladaPorElUsuario)

                    End If


                    If MessageBoxSinSplash(MsgAviso(TA.VamosARenombrar), MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                   MessageBoxDefaultButton.Button2) <> System.Windows.Forms.DialogResult.Yes Then

                        Return MsgError(TE.OperacionCanceladaPorElUsuario)

                    End If


                    If C.RenombrarFicherosBD = False Then

                        Return MsgError(TE.ErrorAlRenombrarFicheros)

                    End If


                    B = C.CrearEstructuraSQL

                    If B = False Then

                        Return MsgError(TE.ErrorAlCrearEstructuraSQL)

                    End If

                End If


            End If

            ' B is True only when CrearEstructuraSQL succeeded in this call, and
            ' ControlDeVersiones receives that value.
            Return ControlDeVersiones(C, B)

        End Function

    End Class

End Class
