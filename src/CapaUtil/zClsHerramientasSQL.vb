' Wraps SQL Server maintenance for the application's databases: backup, restore (full, full plus
' differential, or from a bare .mdf), rename, drop, detach, log shrinking, integrity repair,
' recovery-model switching and login management. It also holds a few host diagnostics: event log,
' regional settings, hosts files, ports, services and saved backup folders. Most database methods
' open their own SqlConnection from a caller-supplied connection string and run T-SQL built by
' string formatting through the Escapar helpers. They return an empty string on success or the
' exception message on failure. Progress is announced through Estado_Copia, and outcomes are
' appended to per-operation files under zLogs by Escribir_log. The restore methods chain the
' others: Obtener_InfoBAK reads the backup's logical file names, RenombrarBD parks any existing
' database of the target name, the RESTORE runs, and EliminarBD drops the parked copy only after
' the restore succeeds.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports CapaUtil.zClsAplicacion
Imports System.ServiceProcess
Imports System.Security.Principal
Imports Microsoft.VisualBasic.ApplicationServices
Imports CapaUtil.zLogsBDP
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32
Imports System.IO
Imports System.ServiceModel
Imports System.Threading
Imports Newtonsoft.Json
Imports Traducs.Traducs

''' <summary>
''' Instances hold only the progress event, the array-size value and the log folder path; every
''' connection is created and closed inside the method that uses it, so one instance can run its
''' operations one after another.
''' </summary>
Public Class zClsHerramientasSQL
    ''' <summary>
    ''' Raised with a readable progress or result message, mostly a translated text from Traduc, so
    ''' a listener can show the current step of a copy, restore, rename or drop; the Shared methods
    ''' cannot raise it.
    ''' </summary>
    Public Event Estado_Copia(estado As String)
	''' <summary>
	''' Upper bound, not length: Dim info(Info_MAX) gives five slots, enough for the four values
	''' Obtener_InfoBD writes (first file path and logical name, second file path and logical name),
	''' and later reused for the logical names read from a backup.
	''' </summary>
	Private Info_MAX As Integer = 4

    ''' <summary>
    ''' Folder named Logs inside the parent of the application directory, so it sits beside the
    ''' program folder rather than in it; Escribir_log creates it on first use.
    ''' </summary>
    Private zLogs As String = My.Computer.FileSystem.GetParentPath(My.Application.Info.DirectoryPath) & "\Logs"

    ''' <summary>
    ''' Doubles every ] so the value can go inside [ ] as a delimited identifier; Nothing becomes an
    ''' empty name. Example: a]b becomes a]]b, and [a]]b] then names the database a]b.
    ''' </summary>
    Private Shared Function EscaparNombre(valor As Object) As String
        If valor Is Nothing Then Return ""
        Return valor.ToString().Replace("]", "]]")
    End Function

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' T-SQL string literal, as used for
    ''' file paths and for names compared in WHERE clauses; example: O'Brien becomes O''Brien.
    ''' </summary>
    Private Shared Function EscaparTexto(valor As Object) As String
        If valor Is Nothing Then Return ""
        Return valor.ToString().Replace("'", "''")
    End Function

    ''' <summary>
    ''' Doubles double quotes for values placed inside "..." quoted identifiers, which
    ''' RenombrarBD_ADMIN uses for logical file names and for the database name in its re-attach.
    ''' </summary>
    Private Shared Function EscaparComillas(valor As Object) As String
        If valor Is Nothing Then Return ""
        Return valor.ToString().Replace("""", """""")
    End Function

    ''' <summary>
    ''' Accepts only text that parses as an Integer greater than zero; empty text, "0", negative
    ''' numbers and non-numeric text all return False, so Configurar_firewall skips that port.
    ''' </summary>
    Private Shared Function EsPuerto(valor As String) As Boolean
        Dim puerto As Integer
        Return Integer.TryParse(valor, puerto) AndAlso puerto > 0
    End Function

    ''' <summary>
    ''' Refreshes the stored metadata of every view in the database the connection string selects,
    ''' returning "" on success or the exception message, which is also logged to ChkCop.log (type
    ''' 0).
    ''' </summary>
    Public Function ActualizarVistasBD(CadConex As String) As String

        ' Concatenates one EXEC sp_refreshview line for each sys.objects row of type V, so all
        ' views are refreshed in one dynamic batch; QUOTENAME brackets schema and view name, and
        ' the whole two-part name is then quoted as the procedure's string argument.
        Dim strsql As String = "
DECLARE @sqlcmd NVARCHAR(MAX) = ''
SELECT @sqlcmd = @sqlcmd +  'EXEC sp_refreshview ''' + QUOTENAME(SCHEMA_NAME(so.schema_id)) + '.' + QUOTENAME(so.name) + ''';
' 
FROM sys.objects AS so 
WHERE so.type = 'V' 


EXEC(@sqlcmd)"
        Dim Conex As New SqlClient.SqlConnection(CadConex)
        Dim Cmd As New SqlClient.SqlCommand(strsql, Conex)


        Try
            Conex.Open()
            Cmd.ExecuteNonQuery()
            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6443))


            ActualizarVistasBD = ""
        Catch ex As Exception
            ' The connection is closed only when Open had succeeded; a failure in Open leaves it
            ' closed already.
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            RaiseEvent Estado_Copia(Traduc(6473))
            Escribir_log(zLogs, Date.Now + ":" + ex.Message, 0)

            ActualizarVistasBD = ex.Message

        End Try
    End Function

    ''' <summary>
    ''' Writes a full backup of bd to a .bak file in folder ruta; on success ruta is replaced with
    ''' the full path of the file written, so callers read the result location back from it. The
    ''' file takes nombre_nuevo_BD as its name when given, otherwise bd: bd Ventas, ruta X and an
    ''' empty new name give X\Ventas.bak.
    ''' </summary>
    Public Function CopiarBD(ByVal bd As String, ByVal conexion As String, ByRef ruta As String, ByVal nombre_nuevo_BD As String, Optional timeout As Integer = 0) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        zClsAplicacion.Sql.DesactivaPooling()
        Dim Cmd As SqlClient.SqlCommand
        Dim Comando As String
        Dim ruta_copia As String
        Dim nombre_copia As String

        RaiseEvent Estado_Copia(String.Format(Traduc(6466), bd))

        If nombre_nuevo_BD.Length > 0 Then
            nombre_copia = nombre_nuevo_BD
        Else
            nombre_copia = bd
        End If

        ruta_copia = IO.Path.Combine(ruta, (nombre_copia & ".bak"))

        Comando = String.Format("BACKUP DATABASE [{0}] TO DISK='{1}';", EscaparNombre(bd), EscaparTexto(ruta_copia))

        Cmd = New SqlClient.SqlCommand(Comando, Conex)
        ' Zero or negative means the default of 2400 seconds (40 minutes); a BACKUP of a large
        ' database can run far longer than the 30-second SqlCommand default.
        If timeout <= 0 Then timeout = 2400
        Cmd.CommandTimeout = timeout

        Try
            Conex.Open()
            Cmd.ExecuteNonQuery()
            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6443))
            Escribir_log(zLogs, Date.Now + ": Copia realizada con éxito", 0)

            ' ruta changes only on success; on failure the caller keeps the folder path it passed.
            ruta = ruta_copia

            CopiarBD = ""

        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            RaiseEvent Estado_Copia(Traduc(6473))
            Escribir_log(zLogs, Date.Now + ":" + ex.Message, 0)

            CopiarBD = ex.Message

        End Try

    End Function

    ''' <summary>
    ''' Convenience overload that wraps the two paths in FileInfo and DirectoryInfo and forwards the
    ''' optional name and timeout unchanged.
    ''' </summary>
    Public Function RestaurarBD(fichero As String, directorio_rest As String, conexion As String, Optional nombre As String = "", Optional timeout As Integer = 0) As String
        Return RestaurarBD(New FileInfo(fichero), New DirectoryInfo(directorio_rest), conexion, nombre, timeout)
    End Function

    ''' <summary>
    ''' Restores a full backup as database nombre (or, when nombre is empty, as the first logical
    ''' file name in the backup), moving the data and log files into directorio_rest as
    ''' &lt;name&gt;.mdf and &lt;name&gt;.ldf. An existing database of that name is first renamed to
    ''' a Rst- timestamp name and dropped only after the restore succeeds. Returns "" on success,
    ''' otherwise a message.
    ''' </summary>
    Public Function RestaurarBD(fiOrigen As FileInfo, directorio_rest As DirectoryInfo, conexion As String, nombre As String, timeout As Integer) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        zClsAplicacion.Sql.DesactivaPooling()
        ' Three slots filled by Obtener_InfoBAK in file-list order; index 0 is used as the data
        ' file's logical name and 1 as the log's. A backup listing more than three files makes
        ' Obtener_InfoBAK index past the array and return that exception's message.
        Dim info(2) As String
        Dim comando As String
        Dim nombre_BD As String
        Dim nombre_alternativo As String
        Dim Cmd As SqlClient.SqlCommand
        Dim errores As String

        '---------------Procesamos Fichero-------------------
        Dim prefijo As String = "Rst-"
        ' Name for parking an existing database during the restore: Rst- plus the current time as
        ' yyyyMMdd-HHmmss, 19 characters in all (4 + 8 + 1 + 6).
        nombre_alternativo = (prefijo & Date.Now().ToString("yyyyMMdd-HHmmss"))

        RaiseEvent Estado_Copia(Traduc(6475))

        If Not fiOrigen.Exists Then
            Return Traduc(6476)
        End If

        errores = Obtener_InfoBAK(fiOrigen, conexion, info)

        If errores.Length > 0 Then
            Return errores
        End If

        ' The fallback is info(0), the backup's first logical file name, which is not necessarily
        ' the database name stored in the backup.
        If nombre.Length = 0 Then
            nombre_BD = info(0)
        Else
            nombre_BD = nombre
        End If

        RaiseEvent Estado_Copia(Traduc(6478))
        ' Placeholders: 0 target database, 1 backup path, 2 and 5 the logical data and log names
        ' from the backup, 3 and 6 the destination folder, 4 and 7 the target name used for both
        ' physical files; REPLACE lets the restore overwrite an existing database or files of that
        ' name.
        comando = String.Format("RESTORE DATABASE [{0}] FROM DISK='{1}' WITH MOVE '{2}' TO '{3}\{4}.mdf', MOVE '{5}' TO '{6}\{7}.ldf', REPLACE;", EscaparNombre(nombre_BD), EscaparTexto(fiOrigen.FullName), EscaparTexto(info(0)), EscaparTexto(directorio_rest), EscaparTexto(nombre_BD), EscaparTexto(info(1)), EscaparTexto(directorio_rest), EscaparTexto(nombre_BD))
        Try
            ' Park the current database first. If the rename fails and a database of that name
            ' still exists, the restore is abandoned with the rename's message; if the name does
            ' not exist (or ExisteBd cannot tell and answers False), the error is ignored and the
            ' restore goes ahead.
            errores = RenombrarBD(nombre_BD, conexion, nombre_alternativo)
            If errores.Length > 0 AndAlso ExisteBd(nombre_BD, conexion) Then Return errores
            Conex.Open()
            Cmd = New SqlClient.SqlCommand(comando, Conex)
            If timeout <= 0 Then timeout = 2400
            Cmd.CommandTimeout = timeout
            Cmd.ExecuteNonQuery()

            ' Turning AUTO_CLOSE off is best effort: its failure is swallowed and does not undo a
            ' restore that already succeeded.
            Try
                '---------------Liberamos la restauración------------------------
                comando = String.Format("ALTER DATABASE [{0}] SET AUTO_CLOSE OFF", EscaparNombre(nombre_BD))
                Cmd = New SqlClient.SqlCommand(comando, Conex)
                Cmd.ExecuteNonQuery()
            Catch ex As Exception


            End Try


            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6480))
            Escribir_log(zLogs, Date.Now & ":Base de Datos " & nombre_BD & " restaurada.", 4)
            ' Only now, after the restore succeeded, is the parked copy dropped; its result is not
            ' checked, and when nothing was parked EliminarBD just reports a missing database.
            EliminarBD(nombre_alternativo, conexion)

            RestaurarBD = ""

        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now & ":" & ex.Message, 4)

            RestaurarBD = ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Same sequence as RestaurarBD, but the full backup is restored WITH NORECOVERY so the
    ''' differential in fiOrigenDiferencial can then be applied WITH RECOVERY to bring the database
    ''' online. If only the differential step fails, the half-restored database is dropped, the
    ''' parked Rst- copy is renamed back to the original name, and a message saying so is returned
    ''' instead of "".
    ''' </summary>
    Public Function RestaurarBD_ConDiferencial(fiOrigen As FileInfo, fiOrigenDiferencial As FileInfo, directorio_rest As DirectoryInfo, conexion As String, nombre As String, timeout As Integer) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        zClsAplicacion.Sql.DesactivaPooling()
        Dim info(2) As String
        Dim comando, comandoDiferencial As String
        Dim nombre_BD As String
        Dim nombre_alternativo As String
        Dim Cmd As SqlClient.SqlCommand
        Dim errores As String

        Const prefijo As String = "Rst-"

        '---------------Procesamos Fichero-------------------
        nombre_alternativo = (prefijo & Date.Now().ToString("yyyyMMdd-HHmmss"))

        RaiseEvent Estado_Copia(Traduc(6475))

        If Not fiOrigen.Exists Then
            Return Traduc(6476)
        End If

        errores = Obtener_InfoBAK(fiOrigen, conexion, info)

        If errores.Length > 0 Then
            Return errores
        End If

        If nombre.Length = 0 Then
            nombre_BD = info(0)
        Else
            nombre_BD = nombre
        End If

        RaiseEvent Estado_Copia(Traduc(6478))
        comando = String.Format("RESTORE DATABASE [{0}] FROM DISK='{1}' WITH MOVE '{2}' TO '{3}\{4}.mdf', MOVE '{5}' TO '{6}\{7}.ldf', REPLACE, NORECOVERY;",
                                EscaparNombre(nombre_BD), EscaparTexto(fiOrigen.FullName), EscaparTexto(info(0)), EscaparTexto(directorio_rest), EscaparTexto(nombre_BD), EscaparTexto(info(1)), EscaparTexto(directorio_rest), EscaparTexto(nombre_BD))
        ' The differential needs no MOVE clauses because the full restore has already fixed where
        ' the files live.
        comandoDiferencial = String.Format("RESTORE DATABASE [{0}] FROM DISK='{1}' WITH RECOVERY;", EscaparNombre(nombre_BD), EscaparTexto(fiOrigenDiferencial.FullName))
        Try
            errores = RenombrarBD(nombre_BD, conexion, nombre_alternativo)
            If errores.Length > 0 AndAlso ExisteBd(nombre_BD, conexion) Then Return errores
            Conex.Open()
            Cmd = New SqlClient.SqlCommand(comando, Conex)
            If timeout <= 0 Then timeout = 2400
            Cmd.CommandTimeout = timeout
            Cmd.ExecuteNonQuery()

            ' A failure of the differential alone is trapped here so the rollback below can run;
            ' errors in the full restore still go to the outer Catch.
            Dim diferencialError As Boolean = False
            Try
                Cmd = New SqlClient.SqlCommand(comandoDiferencial, Conex)
                If timeout <= 0 Then timeout = 2400
                Cmd.CommandTimeout = timeout
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                diferencialError = True
            End Try

            ' Rollback: the connection is closed first, since EliminarBD and RenombrarBD open
            ' their own. A rename error becomes the returned message only when the parked copy
            ' still exists afterwards; otherwise the fixed "original restored" text is logged and
            ' returned.
            If diferencialError Then
                Conex.Close()
                Try
                    EliminarBD(nombre_BD, conexion)
                    errores = RenombrarBD(nombre_alternativo, conexion, nombre_BD)
                    Const msgDiferencialError As String = "No se ha podido recuperar la cópia de seguridad diferencial, se ha restaurado la base de datos original."
                    Escribir_log(zLogs, Date.Now & ":Base de Datos " & nombre_BD & ": " & errores, 4)
                    If errores.Length > 0 AndAlso ExisteBd(nombre_alternativo, conexion) Then
                        Return "No se ha podido recuperar la cópia de seguridad diferencial ni restablecer la base de datos original: " & errores
                    End If
                    Escribir_log(zLogs, Date.Now & ":Base de Datos " & nombre_BD & ": " & msgDiferencialError, 4)
                    Return msgDiferencialError
                Catch ex As Exception
                    Escribir_log(zLogs, Date.Now & ":Base de Datos " & nombre_BD & ", no se pudo reestablecer la base de datos original despues de que no se pudiera recuperar una diferencial: " & ex.Message, 4)
                    Return ex.Message
                End Try
            End If

            Try
                '---------------Liberamos la restauración------------------------
                comando = String.Format("ALTER DATABASE [{0}] SET AUTO_CLOSE OFF", EscaparNombre(nombre_BD))
                Cmd = New SqlClient.SqlCommand(comando, Conex)
                Cmd.ExecuteNonQuery()
            Catch ex As Exception


            End Try


            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6480))
            Escribir_log(zLogs, Date.Now & ":Base de Datos " & nombre_BD & " restaurada.", 4)
            ' As in RestaurarBD, the parked copy is dropped only after both restore steps
            ' succeeded.
            EliminarBD(nombre_alternativo, conexion)

            RestaurarBD_ConDiferencial = ""

        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now & ":" & ex.Message, 4)

            RestaurarBD_ConDiferencial = ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Attaches a lone .mdf at ruta as database bd and lets SQL Server build a new log (FOR
    ''' ATTACH_REBUILD_LOG); the logical data file name given is bd itself. Returns "" or the
    ''' exception message, which is logged to ChkMdf.log (type 7).
    ''' </summary>
    Public Function RestaurarBD_mdf(conexion As String, bd As String, ruta As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Cmd As SqlClient.SqlCommand
        Dim Comando As String
        zClsAplicacion.Sql.DesactivaPooling()

        Comando = String.Format("create database [{0}] on (name = '{1}',filename = '{2}') for ATTACH_REBUILD_LOG", EscaparNombre(bd), EscaparTexto(bd), EscaparTexto(ruta))

        Cmd = New SqlClient.SqlCommand(Comando, Conex)


        Try
            Conex.Open()

            Cmd.ExecuteNonQuery()

            Return ""
        Catch ex As Exception
            Escribir_log(zLogs, ex.Message, 7)
            Return ex.Message
        Finally
            Conex.Close()
        End Try

    End Function

    ''' <summary>
    ''' Lists the user databases on the server through conex's master connection string, excluding
    ''' master, tempdb, model and msdb, into a table with one string column name. Returns Nothing on
    ''' any error, so callers must check before use.
    ''' </summary>
    Public Shared Function Obtener_InfoServer(conex As ConexBdp.ConexionSQL) As DataTable
        Dim Comando As String
        Dim tablaRet As New DataTable
        Dim conexion As New SqlClient.SqlConnection(conex.CadenaConexionMaster())
        Dim reader As SqlClient.SqlDataReader

        Dim row As DataRow

        tablaRet.Columns.Add("name", GetType(String))


        zClsAplicacion.Sql.DesactivaPooling()

        Try
            conexion.Open()


            Comando = "SELECT name FROM sys.databases WHERE name<>'master' AND name<>'tempdb' AND name<>'model' AND name<>'msdb'"

            reader = New SqlClient.SqlCommand(Comando, conexion).ExecuteReader()

            While reader.Read()
                row = tablaRet.NewRow()

                row(0) = reader(0)

                tablaRet.Rows.Add(row)
            End While
            reader.Close()

            conexion.Close()

            Return tablaRet
        Catch ex As Exception
            If (conexion.State = ConnectionState.Open) Then
                conexion.Close()
            End If
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Lists databases whose name starts with marca, with the connect timeout forced to 2 seconds
    ''' so an unreachable server fails fast. Only quotes in marca are escaped, so % and _ inside it
    ''' still act as LIKE wildcards, and an empty marca matches every database. Returns Nothing on
    ''' error.
    ''' </summary>
    Public Shared Function Obtener_InfoServer_Marca(conexion As String, marca As String) As DataTable
        Dim Comando As String
        Dim tablaRet As New DataTable
        Dim ConectionStringBuilder As New SqlClient.SqlConnectionStringBuilder(conexion)
        ConectionStringBuilder.ConnectTimeout = 2
        conexion = ConectionStringBuilder.ToString
        Dim conexionBD As New SqlClient.SqlConnection(conexion)
        Dim reader As SqlClient.SqlDataReader

        Dim row As DataRow

        tablaRet.Columns.Add("name", GetType(String))


        zClsAplicacion.Sql.DesactivaPooling()

        Try
            conexionBD.Open()


            Comando = "SELECT name FROM sys.databases WHERE name LIKE '" & EscaparTexto(marca) & "%'"

            reader = New SqlClient.SqlCommand(Comando, conexionBD).ExecuteReader()

            While reader.Read()
                row = tablaRet.NewRow()

                row(0) = reader(0)

                tablaRet.Rows.Add(row)
            End While
            reader.Close()

            conexionBD.Close()

            Return tablaRet
        Catch ex As Exception
            If (conexionBD.State = ConnectionState.Open) Then
                conexionBD.Close()
            End If
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' True only when master.sys.databases has a row with this name under the server's collation.
    ''' Any error, including a failed connection, yields False, so a caller cannot tell an absent
    ''' database from an unreachable server.
    ''' </summary>
    Public Shared Function ExisteBd(nombreBD As String, conexion As String) As Boolean
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String

        zClsAplicacion.Sql.DesactivaPooling()

        Comando = String.Format("Select Count(*) FROM master.sys.databases  WHERE name = N'{0}'", EscaparTexto(nombreBD))

        Try
            Conex.Open()
            Dim resultado = New SqlClient.SqlCommand(Comando, Conex).ExecuteScalar()
            If resultado IsNot Nothing AndAlso CInt(resultado) > 0 Then
                Return True
            End If
        Catch ex As Exception

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Fills rutabd from the first two rows of nombre_bd's sys.database_files, in the order
    ''' returned: 0 and 1 get the first file's physical path and logical name, and 2 and 3 the
    ''' second's; callers treat them as data then log. rutabd needs at least four slots. Returns "",
    ''' a fixed text for a missing database, a translated text when no files are listed, or the
    ''' exception message.
    ''' </summary>
    Public Shared Function Obtener_InfoBD(nombre_bd As String, conexion As String, ByRef rutabd As String()) As String
        Dim Comando As String
        Dim Reader As SqlClient.SqlDataReader

        Dim Conex As New SqlClient.SqlConnection(conexion)
        zClsAplicacion.Sql.DesactivaPooling()

        If Not ExisteBd(nombre_bd, conexion) Then
            Return "Base de datos inexistente"
        End If

        ' USE changes this connection's current database, so the next query reads that database's
        ' catalog; both commands must run on the same open connection.
        Comando = "USE [" & EscaparNombre(nombre_bd) & "]"
        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)

            Cmd.ExecuteNonQuery()

            Comando = "SELECT physical_name, name FROM sys.database_files"
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Reader = Cmd.ExecuteReader

            If Reader.Read Then
                rutabd(0) = Reader(0).ToString
                rutabd(1) = Reader(1).ToString
                ' The second Read is not checked; with only one file row, reading its columns
                ' throws and the exception message is returned.
                Reader.Read()
                rutabd(2) = Reader(0).ToString
                rutabd(3) = Reader(1).ToString
                Reader.Close()
                Conex.Close()
                Obtener_InfoBD = ""
                Return Obtener_InfoBD
            End If

            Return Traduc(6483)

        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Return ex.Message

        End Try
    End Function

    ''' <summary>
    ''' Validates a backup file before a restore. It first lists the backup's files and stores their
    ''' logical names in info, one slot for each file in the order returned. It then compares the
    ''' backup's SQL Server major version with the server's. Returns "" when the file is usable, or
    ''' a message; failures inside the version check itself are swallowed and still give "".
    ''' </summary>
    Public Function Obtener_InfoBAK(fichero As FileInfo, conexion As String, ByRef info As String()) As String
        Dim Comando As String
        Dim Reader As SqlClient.SqlDataReader

        Dim Conex As New SqlClient.SqlConnection(conexion)
        zClsAplicacion.Sql.DesactivaPooling()

        RaiseEvent Estado_Copia(Traduc(6485))

        If Not fichero.Exists Then
            Return "Archivo Inexistente"
        End If

        RaiseEvent Estado_Copia("Comprobando Fichero de Datos...")

        ' RESTORE FILELISTONLY returns one row for each file in the backup, with the logical name
        ' in column 0.
        Comando = String.Format("RESTORE FILELISTONLY FROM DISK='{0}'", EscaparTexto(fichero.FullName))


        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)


            Reader = Cmd.ExecuteReader

            Dim i As Integer = 0
            While (Reader.Read())
                info(i) = Reader(0).ToString
                i += 1
            End While
            Reader.Close()

            RaiseEvent Estado_Copia(Traduc(6487))

            Conex.Close()
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Return ex.Message
        End Try

        Comando = String.Format("RESTORE HEADERONLY  From DISK = N'{0}' With NOUNLOAD", EscaparTexto(fichero.FullName))

        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)

            Reader = Cmd.ExecuteReader
            ' Stays 0 when the header has no row, which lets any server pass the comparison.
            Dim softwareVersionMajor As Integer = 0
            If Reader.Read Then
                softwareVersionMajor = CInt(Reader("SoftwareVersionMajor"))
            End If
            Reader.Close()
            RaiseEvent Estado_Copia(Traduc(6487))
            Conex.Close()

            ' The first two characters of the server's product version are taken as its major
            ' version: 15.0.x gives 15. A backup whose SoftwareVersionMajor is greater, e.g. 16
            ' against 15, is refused with a message.
            Comando = "Select convert(int,LEFT(CONVERT(VARCHAR(128), SERVERPROPERTY ('productversion')),2))  AS ProductVersion"
            Conex.Open()
            Dim VersionSQl As Integer = CInt(New SqlClient.SqlCommand(Comando, Conex).ExecuteScalar)
            If VersionSQl < softwareVersionMajor Then
                Conex.Close()
                Return "Versión del sql instalado inferior a la versión del fichero restaurar"
            End If
            Conex.Close()
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If

        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Returns the log-file rows of sys.database_files for bd in a table named Info BD with string
    ''' columns type_desc, name, size and max_size. Sizes are converted from 8 KB pages to
    ''' kilobytes, so 1280 pages become 10240. Only LOG rows are added. Returns Nothing on error;
    ''' Reducir_Log reads the first row.
    ''' </summary>
    Public Function Obtener_InfoBD_Log(bd As String, conexion As String) As DataTable
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Reader As SqlClient.SqlDataReader
        Dim Comando As String
        Dim info As New DataTable
        zClsAplicacion.Sql.DesactivaPooling()

        info.TableName = "Info BD"
        info.Columns.Add("type_desc")
        info.Columns.Add("name")
        info.Columns.Add("size")
        info.Columns.Add("max_size")


        Dim row As DataRow
        RaiseEvent Estado_Copia(Traduc(6489))

        Try


            Comando = String.Format("USE [{0}]", EscaparNombre(bd))
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)


            Cmd.ExecuteNonQuery()


            RaiseEvent Estado_Copia(Traduc(6491))
            Comando = String.Format("select type_desc,name,size,max_size from sys.database_files")

            Cmd = New SqlClient.SqlCommand(Comando, Conex)

            Reader = Cmd.ExecuteReader

            While Reader.Read()
                row = info.NewRow()

                row("type_desc") = CStr(Reader("type_desc"))
                row("name") = CStr(Reader("name"))
                row("size") = CLng(Reader("size")) * 8
                ' A max_size of -1 (unlimited growth) becomes -8 after the same multiplication.
                row("max_size") = CLng(Reader("max_size")) * 8

                If CStr(row("type_desc")) = "LOG" Then
                    info.Rows.Add(row)
                End If

            End While
            Reader.Close()


            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6494))
            Escribir_log(zLogs, Date.Now + ">Archivo Log procesado.", 2)
            Return info
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ">" + ex.Message, 2)
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Drops bd after confirming it exists; a missing database returns the fixed text without
    ''' raising progress. Open sessions on bd are not closed here, so dropping a database in use
    ''' fails and returns the server's message.
    ''' </summary>
    Public Function EliminarBD(bd As String, conexion As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Cmd As SqlClient.SqlCommand
        Dim Comando As String
        zClsAplicacion.Sql.DesactivaPooling()

        If Not ExisteBd(bd, conexion) Then Return "Base de datos inexistente"


        RaiseEvent Estado_Copia(String.Format(Traduc(6501), bd))
        Comando = "DROP DATABASE [" & EscaparNombre(bd) & "]"


        Cmd = New SqlClient.SqlCommand(Comando, Conex)


        Try
            Conex.Open()

            Cmd.ExecuteNonQuery()


            Conex.Close()

            '-----------------------------BORRADO FICHERO ORIGEN
            RaiseEvent Estado_Copia(Traduc(6502))
            Escribir_log(zLogs, Date.Now + ":Borrado de base de datos " & bd & " finalizado.", 2)
            Return ""
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ":" + ex.Message, 2)

            Return ex.Message

        End Try

    End Function

    ''' <summary>
    ''' Detaches bd with sp_detach_db, keeping its files on disk; being Shared, it raises no
    ''' progress and writes no log, returning only "" or the exception message.
    ''' </summary>
    Public Shared Function DetacharBD(bd As String, conexion As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Cmd As SqlClient.SqlCommand
        Dim Comando As String
        zClsAplicacion.Sql.DesactivaPooling()


        Comando = String.Format("EXEC sp_detach_db [{0}];", EscaparNombre(bd))


        Cmd = New SqlClient.SqlCommand(Comando, Conex)


        Try
            Conex.Open()

            Cmd.ExecuteNonQuery()


            Conex.Close()

            Return ""
        Catch ex As Exception
            Return ex.Message
        Finally
            Conex.Close()
        End Try

    End Function

    ''' <summary>
    ''' Shrinks the log of bd toward tamanyoMB megabytes when it is more than 5% above that size.
    ''' tamanyoMB*1024 gives kilobytes to match Obtener_InfoBD_Log: 100 MB gives 102400 KB and a
    ''' threshold of 107520 KB, so a 150000 KB log is shrunk to 100 MB, while a 105000 KB log is
    ''' left alone and "" is returned.
    ''' </summary>
    Public Function Reducir_Log(bd As String, conexion As String, tamanyoMB As Decimal) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String
        Dim capacidad_min As Long = CLng(tamanyoMB * 1024)
        zClsAplicacion.Sql.DesactivaPooling()

        RaiseEvent Estado_Copia(Traduc(6503))
        Dim tablaTamanyo = Obtener_InfoBD_Log(bd, conexion)
        ' No table (an error) or no LOG row returns a translated message instead of shrinking.
        If tablaTamanyo Is Nothing OrElse tablaTamanyo.Rows.Count <= 0 Then
            Return Traduc(6504)
        End If

        Dim tamanyoSuperior As Long = CLng((capacidad_min * 1.05D))
        If CLng(tablaTamanyo.Rows(0)("Size")) <= tamanyoSuperior Then
            Return ""
        End If
        RaiseEvent Estado_Copia(Traduc(6505))


        '-----------------------------REDUCIMOS LA BASE DE DATOS
        Comando = String.Format("USE [{0}]", EscaparNombre(bd))

        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()


            ' Recovery is set to SIMPLE around the shrink and to FULL afterwards, so on success
            ' the database ends in FULL even if it started in SIMPLE.
            Comando = String.Format("ALTER DATABASE [{0}] SET RECOVERY SIMPLE", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()


            ' DBCC SHRINKFILE takes the logical log name and a target in megabytes, hence the
            ' kilobytes divided by 1024 and rounded up: 102400 gives 100, and 102912 (100.5 MB)
            ' gives 101.
            Comando = String.Format("DBCC SHRINKFILE ([{0}], {1})", EscaparNombre(tablaTamanyo.Rows(0)("name")), CInt(Math.Ceiling(capacidad_min / 1024D)))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = String.Format("ALTER DATABASE [{0}] SET RECOVERY FULL", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()


            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6494))
            Escribir_log(zLogs, Date.Now + ">Archivo Log procesado.", 2)

            Return ""
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ">" + ex.Message, 2)

            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Deletes all rows of each table in tablas, in list order, inside database bd. Names go into
    ''' the DELETE text as given, so they must already be valid identifiers, bracketed or
    ''' schema-qualified where needed. Each delete may run for 300 seconds; the first failure stops
    ''' the loop and returns its message, and tables already emptied stay empty because no
    ''' transaction wraps them.
    ''' </summary>
    Public Function Borrar_RegistrosBD(conexion As String, bd As String, tablas As List(Of String)) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String
        Dim i As Integer

        zClsAplicacion.Sql.DesactivaPooling()

        Try

            Conex.Open()

            Comando = String.Format("USE [{0}];", EscaparNombre(bd))
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            For i = 0 To tablas.Count - 1 Step 1
                Comando = String.Format("delete from {0}", tablas(i))
                Cmd = New SqlClient.SqlCommand(Comando, Conex)
                Cmd.CommandTimeout = 300
                Cmd.ExecuteNonQuery()
            Next


            Return ""

        Catch ex As Exception
            Return ex.Message
        Finally
            Conex.Close()
        End Try
    End Function

    ''' <summary>
    ''' Switches bd to SIMPLE recovery after a USE on the same connection; errors are logged to
    ''' ChkBor.log (type 2) and returned.
    ''' </summary>
    Public Function SetRecoverySimple(bd As String, conexion As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String
        zClsAplicacion.Sql.DesactivaPooling()
        Comando = String.Format("USE [{0}]", EscaparNombre(bd))

        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()


            Comando = String.Format("ALTER DATABASE [{0}] SET RECOVERY SIMPLE", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Conex.Close()

            Return ""
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ">" + ex.Message, 2)

            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Counterpart of SetRecoverySimple that sets FULL recovery, with the same logging and return
    ''' rules.
    ''' </summary>
    Public Function SetRecoveryFull(bd As String, conexion As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String
        zClsAplicacion.Sql.DesactivaPooling()
        Comando = String.Format("USE [{0}]", EscaparNombre(bd))

        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = String.Format("ALTER DATABASE [{0}] SET RECOVERY FULL", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Conex.Close()
            Return ""
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ">" + ex.Message, 2)
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Picks the rename strategy by the Windows role of the current user: administrators detach the
    ''' database and rename its files on disk from this process, others go through a backup, drop
    ''' and restore carried out by the server. Both return "" on success.
    ''' </summary>
    Public Function RenombrarBD(bd As String, conexion As String, nombre_bd As String) As String
        If EsAdministrador() Then
            Return RenombrarBD_ADMIN(bd, conexion, nombre_bd)
        Else
            Return RenombrarBD_Simple(bd, conexion, nombre_bd)
        End If
     
    End Function

    ''' <summary>
    ''' Renames by copying: backs bd up to a temporary RenS-timestamp .bak under Rutas.Temp, reads
    ''' that backup's logical names, drops bd, and restores the backup as nombre_bd into the folder
    ''' Rutas.DatosClientes(-1, "") with files nombre_bd.mdf and nombre_bd.ldf. The temporary file
    ''' is deleted after a successful restore and when the backup check fails.
    ''' </summary>
    Private Function RenombrarBD_Simple(bd As String, conexion As String, nombre_bd As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim errores As String
        Dim info(Info_MAX) As String
        Dim Comando As String
        Dim nombre_logico_bd As String
        Dim nombre_logico_bd_log As String
        Dim rutaTemp As IO.FileInfo
        ' Ten minutes, in seconds, for both the backup and the restore commands.
        Const TimeoutCopia As Integer = 10 * 60

        zClsAplicacion.Sql.DesactivaPooling()

        ' Serves here as an existence check; any error becomes one generic translated message, and
        ' info is overwritten below by the backup's logical names.
        errores = Obtener_InfoBD(bd, conexion, info)
        If errores.Length > 0 Then
            Return Traduc(6512)
        End If

        RaiseEvent Estado_Copia(Traduc(6513))

        Try
            Conex.Open()

            rutaTemp = New IO.FileInfo(IO.Path.Combine(Rutas.Temp, "RenS-" & Date.Now().ToString("yyyyMMdd-HHmmss") & ".bak"))
            '--------------Copia de Seguridad-------------------------
            Comando = String.Format("BACKUP DATABASE [{0}] TO DISK='{1}';", EscaparNombre(bd), EscaparTexto(rutaTemp))
            ' rutaTemp is formatted through FileInfo.ToString, which gives the path it was created
            ' from.
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)
            Cmd.CommandTimeout = TimeoutCopia
            Cmd.ExecuteNonQuery()

            '--------------Comprobamos Info Fichero---------------
            errores = Obtener_InfoBAK(rutaTemp, conexion, info)
            If errores <> "" Then
                Conex.Close()
                Try
                    rutaTemp.Delete()
                Catch ex As Exception
                    Escribir_log(zLogs, Date.Now + ":" & "Error eliminando copia temporal", 1)
                End Try
                Return errores
            End If

            nombre_logico_bd = info(0)
            nombre_logico_bd_log = info(1)

            '--------------Borramos BD y restauramos---------------

            Comando = String.Format("DROP DATABASE [{0}]", EscaparNombre(bd))
            ' The drop runs only after the backup was written and checked, so from here the .bak
            ' file is the only copy of the data until the restore completes.
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = String.Format("RESTORE DATABASE [{0}] FROM DISK='{1}' WITH MOVE '{2}' TO '{3}\{5}.mdf', MOVE '{4}' TO '{3}\{5}.ldf', REPLACE;", EscaparNombre(nombre_bd), EscaparTexto(rutaTemp.FullName), EscaparTexto(nombre_logico_bd), EscaparTexto(Rutas.DatosClientes(-1, "")), EscaparTexto(nombre_logico_bd_log), EscaparTexto(nombre_bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.CommandTimeout = TimeoutCopia
            Cmd.ExecuteNonQuery()

            Try
                rutaTemp.Delete()
            Catch ex As Exception
                Escribir_log(zLogs, Date.Now + ":" & "Error eliminando copia temporal", 1)
            End Try
            
            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6514))
            Escribir_log(zLogs, String.Format("{0}: Base de Datos {1} renombrada a {2}", Date.Now, bd, nombre_bd), 1)
            Return ""
        Catch ex As Exception
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ":" + ex.Message, 1)

            Return ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Renames in place: detaches bd, renames its data and log files to nombre_bd.mdf and
    ''' nombre_bd.ldf in their current folders, attaches them as nombre_bd, then renames the logical
    ''' files to nombre_bd and nombre_bd_log. Example: Old with ...\Old.mdf and ...\Old_log.ldf
    ''' becomes New with ...\New.mdf and ...\New.ldf.
    ''' </summary>
    Public Function RenombrarBD_ADMIN(bd As String, conexion As String, nombre_bd As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim errores As String
        Dim info(Info_MAX) As String
        Dim Comando As String
        Dim ruta_log As String
        Dim ruta_db As String
        ' borrado is set once the database is detached and hayerror once it is attached again
        ' under the new name; the Catch reads them to decide whether to re-attach the original.
        Dim hayerror As Boolean
        Dim borrado As Boolean

        zClsAplicacion.Sql.DesactivaPooling()
        '---------------Desconectamos la Base de Datos-------------
        errores = Obtener_InfoBD(bd, conexion, info)
        If errores.Length > 0 Then
            Return errores
        End If

        RaiseEvent Estado_Copia(Traduc(6516))

        ruta_db = ""
        ruta_log = ""


        Try
            Conex.Open()


            Comando = "EXEC sp_detach_db @dbname=[" & EscaparNombre(bd) & "];"
            Dim Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()
            borrado = True
            '-----------Obtenemos las rutas de los ficheros--------
            ruta_db = info(0)
            ruta_log = info(2)

            ' RenameFile takes only the new file name, so each file stays in its folder.
            My.Computer.FileSystem.RenameFile(ruta_db, nombre_bd & ".mdf")

            My.Computer.FileSystem.RenameFile(ruta_log, nombre_bd & ".ldf")

            ' Rebuild full paths of the renamed files for the attach.
            info(0) = My.Computer.FileSystem.GetParentPath(info(0)) & "\" & nombre_bd & ".mdf"
            info(2) = My.Computer.FileSystem.GetParentPath(info(2)) & "\" & nombre_bd & ".ldf"

            Comando = "EXEC sp_attach_db @dbname= [" & EscaparNombre(nombre_bd) & "],@filename1=N'" & EscaparTexto(info(0)) & "',@filename2=N'" & EscaparTexto(info(2)) & "'"
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()
            hayerror = True

            '	-----------CAMBIAMOS LOS NOMBRES INTERNOS DE LA NUEVA BD------------

            If info(1).ToLower <> nombre_bd.ToLower Then
                ' Logical names change only when the data file's logical name differs from the new
                ' name, ignoring case; the log's logical name then becomes nombre_bd_log.
                Comando = "ALTER DATABASE [" & EscaparNombre(nombre_bd) & "] MODIFY FILE( NAME = """ & EscaparComillas(info(1)) & """, NEWNAME = """ & EscaparComillas(nombre_bd) & """)"
                Cmd = New SqlClient.SqlCommand(Comando, Conex)
                Cmd.ExecuteNonQuery()

                Comando = "ALTER DATABASE [" & EscaparNombre(nombre_bd) & "] MODIFY FILE( NAME = """ & EscaparComillas(info(3)) & """, NEWNAME = """ & EscaparComillas(nombre_bd) & "_log"")"
                Cmd = New SqlClient.SqlCommand(Comando, Conex)
                Cmd.ExecuteNonQuery()

            End If

            '---------------Liberamos la restauración------------------------
            Try
                Comando = String.Format("ALTER DATABASE [{0}] SET AUTO_CLOSE OFF", EscaparNombre(nombre_bd))
                Cmd = New SqlClient.SqlCommand(Comando, Conex)
                Cmd.ExecuteNonQuery()
            Catch ex As Exception

            End Try
           
            Conex.Close()
            RaiseEvent Estado_Copia(Traduc(6514))
            Escribir_log(zLogs, Date.Now + ":Base de Datos " & bd & " renombrada a " & nombre_bd, 1)
            Return ""
        Catch ex As Exception
            ' Rollback runs only when the database was detached but not yet attached under the new
            ' name. Files already renamed are renamed back one by one, since the failure may have
            ' come between the two renames, and the original files are attached under bd. A
            ' failure after the attach leaves the database under its new name and only returns the
            ' message.
            If borrado AndAlso Not hayerror Then
                Try
                    Dim ruta_db_nueva As String = My.Computer.FileSystem.GetParentPath(ruta_db) & "\" & nombre_bd & ".mdf"
                    Dim ruta_log_nueva As String = My.Computer.FileSystem.GetParentPath(ruta_log) & "\" & nombre_bd & ".ldf"
                    If Not IO.File.Exists(ruta_db) AndAlso IO.File.Exists(ruta_db_nueva) Then My.Computer.FileSystem.RenameFile(ruta_db_nueva, IO.Path.GetFileName(ruta_db))
                    If Not IO.File.Exists(ruta_log) AndAlso IO.File.Exists(ruta_log_nueva) Then My.Computer.FileSystem.RenameFile(ruta_log_nueva, IO.Path.GetFileName(ruta_log))

                    Comando = "EXEC sp_attach_db @dbname= """ & EscaparComillas(bd) & """,@filename1=N'" & EscaparTexto(ruta_db) & "',@filename2=N'" & EscaparTexto(ruta_log) & "'"
                    Dim Cmd = New SqlClient.SqlCommand(Comando, Conex)
                    Cmd.ExecuteNonQuery()
                Catch ex2 As Exception
                    Escribir_log(zLogs, Date.Now + ":" + ex2.Message, 1)
                End Try
            End If
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ":" + ex.Message, 1)

            Return ex.Message

        End Try
    End Function

    ''' <summary>
    ''' Runs the SQL text carried in consultaJWT.consulta inside bd, after a USE on the same
    ''' connection, with a 2400-second timeout. Returns "" and logs success to HExec.log (type 10),
    ''' or returns a translated prefix plus the exception message; the Finally closes the connection
    ''' on both paths.
    ''' </summary>
    Public Function EjecutarConsulta(bd As String, conexion As String, consultaJWT As JWTConsultaSQL) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String
        zClsAplicacion.Sql.DesactivaPooling()


        Comando = String.Format("USE [{0}]", EscaparNombre(bd))

        Try
            Conex.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = consultaJWT.consulta

            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.CommandTimeout = 2400
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            Escribir_log(zLogs, Date.Now.ToString & ">" & ex.Message, 10)
            Return Traduc(6520) & " " & ex.Message
        Finally
            Conex.Close()
        End Try
        Escribir_log(zLogs, Date.Now.ToString & ">Consulta ejecutada correctamente. ", 10)
        Return ""
    End Function

    ''' <summary>
    ''' Runs DBCC CHECKDB with REPAIR_REBUILD on bd, which requires single-user mode, so the
    ''' database is set SINGLE_USER first and MULTI_USER afterwards. On failure MULTI_USER is tried
    ''' again so the database is not left limited to one connection. Errors are logged to
    ''' HReindexa.log (type 9).
    ''' </summary>
    Public Function CheckDB(bd As String, conexion As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)
        Dim Comando As String

        zClsAplicacion.Sql.DesactivaPooling()

        RaiseEvent Estado_Copia(Traduc(6521))

        Comando = String.Format("USE [{0}]", EscaparNombre(bd))

        Try
            Conex.Open()
            Dim Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = String.Format("ALTER DATABASE [{0}] SET SINGLE_USER", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = String.Format("dbcc checkdb ([{0}],REPAIR_REBUILD)", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.CommandTimeout = 2400
            Cmd.ExecuteNonQuery()

            Comando = String.Format("ALTER DATABASE [{0}] SET MULTI_USER", EscaparNombre(bd))
            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Conex.Close()
            Return ""
        Catch ex As Exception
            Try
                Comando = String.Format("ALTER DATABASE [{0}] SET MULTI_USER", EscaparNombre(bd))
                Dim Cmd = New SqlClient.SqlCommand(Comando, Conex)
                Cmd.ExecuteNonQuery()
            Catch ex2 As Exception
            End Try
            If (Conex.State = ConnectionState.Open) Then
                Conex.Close()
            End If
            Escribir_log(zLogs, Date.Now + ">" + ex.Message, 9)
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' True when master has no disabled login named sa, that is when sa is enabled or not a SQL
    ''' login at all. There is no Catch, so connection or query errors reach the caller; Using
    ''' disposes the connection on every path.
    ''' </summary>
    Public Function Login_v36Activo(conexion As String) As Boolean
        Using Conex As New SqlClient.SqlConnection(conexion)
            Dim Comando As String

            RaiseEvent Estado_Copia("Obteniendo ")
            Comando = "USE [master]"

            Conex.Open()
            Dim Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Cmd.ExecuteNonQuery()

            Comando = "select * from sys.sql_logins where name = 'sa' AND is_disabled=1"

            Cmd = New SqlClient.SqlCommand(Comando, Conex)
            Return Cmd.ExecuteScalar() Is Nothing
        End Using
    End Function

    ''' <summary>
    ''' Disables every enabled Windows login (type U) whose name starts with the current user's
    ''' domain name, using conex's database connection string. It returns at once for one fixed
    ''' domain name and swallows every exception, so callers get no feedback.
    ''' </summary>
    Public Shared Sub DesactivarWindowsAuth(conex As ConexBdp.ConexionSQL)
        Try
            Dim conex_bd = conex.CadenaConexionBD
            Dim UserDomain As String = Environment.UserDomainName
            If UserDomain = "LORNERO" Then
                Return
            End If
            Using conexion As New SqlConnection(conex_bd)

                conexion.Open()
                Dim Comando = "USE [master]"
                Dim Cmd = New SqlCommand(Comando, conexion)
                Cmd.ExecuteNonQuery()

                ' Windows logins are stored as DOMAIN\name, so a prefix match on the domain finds
                ' that domain's accounts; only quotes in the domain name are escaped.
                Comando = $"SELECT name
                    FROM sys.server_principals 
                    WHERE TYPE = 'U' and name LIKE('{EscaparTexto(UserDomain)}%') AND is_disabled='0' "


                Cmd = New SqlCommand(Comando, conexion)
                Dim Reader = Cmd.ExecuteReader()
                ' With no matching login there is nothing to disable.
                If Not Reader.HasRows Then
                    conexion.Close()
                    Return
                End If
                While Reader.Read()
                    ' Each ALTER LOGIN gets a second connection because the first is still busy
                    ' with the open data reader, and a SqlConnection cannot run another command
                    ' alongside it unless multiple active result sets are enabled.
                    Using ConexReader As New SqlConnection(conex_bd)
                        ConexReader.Open()
                        Dim nombre As String = Reader("name").ToString()
                        Dim ComandoRead = $"ALTER LOGIN [{EscaparNombre(nombre)}] DISABLE"
                        Dim CmdRead = New SqlCommand(ComandoRead, ConexReader)
                        CmdRead.ExecuteNonQuery()
                        ConexReader.Close()
                    End Using
                End While
                conexion.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Creates the fixed SQL login bdp_sqlreader, or resets its password, with expiry and policy
    ''' checks off. Then, in each user database listed by Obtener_InfoServer, it recreates the
    ''' matching database user and adds it to db_datareader. Per-database USE and DROP USER errors
    ''' are ignored, but a CREATE USER or ALTER ROLE error ends the whole run with that message.
    ''' </summary>
    Public Function GenerarUsuarioLectura(Password As String, Conex As ConexBdp.ConexionSQL) As String
        Dim CadenaConex As String = Conex.CadenaConexionMaster()
        Dim Conexion As New SqlClient.SqlConnection(CadenaConex)
        Dim Comando As String

        RaiseEvent Estado_Copia(Traduc(14185))
        zClsAplicacion.Sql.DesactivaPooling()

        Comando = "USE [master]"
        Try
            Conexion.Open()
            Dim Cmd As New SqlClient.SqlCommand(Comando, Conexion)
            Cmd.ExecuteNonQuery()

            Comando = "SELECT  sp.name as login
            FROM sys.server_principals sp LEFT JOIN sys.sql_logins sl ON sp.principal_id = sl.principal_id
            WHERE sp.type = 'S' AND sp.name='bdp_sqlreader'
            ORDER BY sp.name;"
            Dim Existe As Boolean
            Cmd = New SqlClient.SqlCommand(Comando, Conexion)
            Try
                ' Any error in the lookup is read as the login not existing.
                Existe = Cmd.ExecuteScalar IsNot Nothing
            Catch ex As Exception
                Existe = False
            End Try


            If Existe Then
                Comando = $"ALTER LOGIN [bdp_sqlreader] WITH PASSWORD=N{zSQL.Cadena(Password)}"
                Cmd = New SqlClient.SqlCommand(Comando, Conexion)
                Cmd.ExecuteNonQuery()
            Else
                Cmd.ExecuteNonQuery()
                Comando = $"CREATE LOGIN [bdp_sqlreader] WITH PASSWORD=N{zSQL.Cadena(Password)}, DEFAULT_DATABASE=[master], CHECK_EXPIRATION=OFF, CHECK_POLICY=OFF"
                Cmd = New SqlClient.SqlCommand(Comando, Conexion)
                Cmd.ExecuteNonQuery()
            End If

            ' The databases come from Conex's master connection; if that listing fails it returns
            ' Nothing and the loop throws into the outer Catch.
            Dim tabla = Obtener_InfoServer(Conex)
            For Each fila In tabla.Select
                Dim BD As String = fila("name").ToString
                Try
                    Comando = $"USE [{EscaparNombre(BD)}]"
                    Cmd = New SqlClient.SqlCommand(Comando, Conexion)
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception

                End Try
                ' Dropping first lets the CREATE USER below succeed when the user is already
                ' mapped in that database.
                Try
                    Comando = $"DROP USER [bdp_sqlreader]"
                    Cmd = New SqlClient.SqlCommand(Comando, Conexion)
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception

                End Try

                Comando = $"CREATE USER [bdp_sqlreader] FOR LOGIN [bdp_sqlreader] WITH DEFAULT_SCHEMA= [db_datareader]"
                Cmd = New SqlClient.SqlCommand(Comando, Conexion)
                Cmd.ExecuteNonQuery()

                Comando = $"ALTER ROLE db_datareader ADD MEMBER bdp_sqlreader"

                Cmd = New SqlClient.SqlCommand(Comando, Conexion)
                Cmd.ExecuteNonQuery()

            Next



            Conexion.Close()

            Return ""
        Catch ex As Exception
            If (Conexion.State = ConnectionState.Open) Then
                Conexion.Close()
            End If
            Escribir_log(zLogs, Date.Now + ">" + ex.Message, 9)
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Enables the SQL login nombreusuario only when the active connection is local and the login
    ''' exists and is disabled. The lookup uses a parameter, while ALTER LOGIN bracket-escapes the
    ''' name because a login name cannot be a parameter there. All errors are swallowed.
    ''' </summary>
    Public Shared Sub ActivarUsuario(nombreusuario As String)
        Try
            If Not ConexionActiva.EsConexionLocal Then
                Return
            End If
            Dim conex_bd = ConexionActiva.ConexSql.CadenaConexionBD
            Using Conex As New SqlConnection(conex_bd)
                Conex.Open()

                Dim Consulta = "SELECT [name] FROM master.sys.server_principals WHERE TYPE = 'S' AND is_disabled = 1 AND [name] = @nombre"
                Dim Cmd = New SqlCommand(Consulta, Conex)
                Cmd.Parameters.AddWithValue("@nombre", nombreusuario)

                If Cmd.ExecuteScalar Is Nothing Then
                    Return
                End If

                Dim Comando = $"ALTER LOGIN [{EscaparNombre(nombreusuario)}] ENABLE"
                Using cmdAlterar As New SqlCommand(Comando, Conex)
                    cmdAlterar.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ActivarUsuario: disables the login only when it exists and is currently enabled.
    ''' </summary>
    Public Shared Sub DesactivarUsuario(nombreusuario As String)
        Try
            If Not ConexionActiva.EsConexionLocal Then
                Return
            End If
            Dim conex_bd = ConexionActiva.ConexSql.CadenaConexionBD
            Using Conex As New SqlConnection(conex_bd)
                Conex.Open()

                Dim Consulta = "SELECT [name] FROM master.sys.server_principals WHERE TYPE = 'S' AND is_disabled = 0 AND [name] = @nombre"
                Dim Cmd = New SqlCommand(Consulta, Conex)
                Cmd.Parameters.AddWithValue("@nombre", nombreusuario)

                If Cmd.ExecuteScalar Is Nothing Then
                    Return
                End If

                Dim Comando = $"ALTER LOGIN [{EscaparNombre(nombreusuario)}] DISABLE"
                Using cmdAlterar As New SqlCommand(Comando, Conex)
                    cmdAlterar.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens each valid port on the Windows firewall by running netsh hidden and waiting for it to
    ''' end: the browser port as UDP, the others as TCP, each under its own rule name. A port that
    ''' is empty, zero or not numeric is skipped, so puertosql "1433" is opened and "" is not.
    ''' </summary>
    Public Sub Configurar_firewall(puertosql As String, puertobrowser As String, puertowcf As String, puertoNotif As String)
        If EsPuerto(puertobrowser) Then Shell("netsh firewall set portopening UDP " & puertobrowser & " BDP-SQLBrowser", AppWinStyle.Hide, True)
        If EsPuerto(puertosql) Then Shell("netsh firewall set portopening TCP " & puertosql & " BDP-SQLSrv", AppWinStyle.Hide, True)
        If EsPuerto(puertowcf) Then Shell("netsh firewall set portopening TCP " & puertowcf & " BDP-ServidorB", AppWinStyle.Hide, True)
        If EsPuerto(puertoNotif) Then Shell("netsh firewall set portopening TCP " & puertoNotif & " BDP-ServidorNotif", AppWinStyle.Hide, True)

    End Sub

    ''' <summary>
    ''' Collects Error entries of the Application and System event logs from roughly the last five
    ''' days: an entry counts when TimeGenerated plus 5 days is later than today at midnight. An
    ''' error from five days ago at 10:00 is kept, since today 10:00 is after midnight, while one
    ''' from six days ago is not. Returns Nothing only when no event logs are found.
    ''' </summary>
    Public Function ComprobarVisorSucesos() As List(Of String)
        Dim Errores As New List(Of String)
        Dim LogSystem() As EventLog = EventLog.GetEventLogs()

        If LogSystem Is Nothing OrElse LogSystem.Length <= 0 Then
            Return Nothing
        End If

        For Each log In LogSystem
            If log.Log = "Application" Then
                For Each evento As EventLogEntry In log.Entries
                    If evento.EntryType = EventLogEntryType.Error Then
                        If DateTime.Compare(evento.TimeGenerated.AddDays(5), DateTime.Today) > 0 Then
                            Errores.Add(String.Format("Aplicacion: {0}>{1}", evento.TimeGenerated, evento.Message))
                        End If
                    End If
                Next
            End If

            If log.Log = "System" Then
                For Each evento As EventLogEntry In log.Entries
                    If evento.EntryType = EventLogEntryType.Error Then
                        If DateTime.Compare(evento.TimeGenerated.AddDays(5), DateTime.Today) > 0 Then
                            Errores.Add(String.Format("Sistema: {0}>{1}", evento.TimeGenerated, evento.Message))
                        End If
                    End If
                Next
            End If
        Next
        Return Errores
    End Function

    ''' <summary>
    ''' Builds a text with the current culture's display name and the friendly name of the current
    ''' time zone. The name is found by scanning the registry zones for one whose Std value equals
    ''' TimeZone.CurrentTimeZone.StandardName. A missing zones key returns Nothing; if reading the
    ''' registry throws, the standard name itself is appended instead.
    ''' </summary>
    Public Function ComprobarConfigRegional() As String
        Dim Comp As String = Traduc(6524) & " "
        Const TimeZonePath As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Time Zones"
        Dim myTimeZone As TimeZone = TimeZone.CurrentTimeZone

        Comp &= Thread.CurrentThread.CurrentCulture.DisplayName
        Dim KatiTimeKey As RegistryKey
        Dim currentKey As String
        Try

            Dim RK As RegistryKey = Registry.LocalMachine.OpenSubKey(TimeZonePath)
            If RK Is Nothing Then
                Return Nothing
            End If

            Using RK
            For Each currentKey In RK.GetSubKeyNames

                KatiTimeKey = Registry.LocalMachine.OpenSubKey(TimeZonePath & "\" & currentKey)

                Using KatiTimeKey
                If KatiTimeKey IsNot Nothing AndAlso myTimeZone IsNot Nothing AndAlso
                    CStr(KatiTimeKey.GetValue("Std")) = myTimeZone.StandardName Then

                    Comp &= vbNewLine & Traduc(6525) & " " & CStr(KatiTimeKey.GetValue("Display"))
                    ' The first matching zone wins and ends the scan.
                    Exit For

                End If
                End Using

            Next
            End Using

        Catch ex As Exception
            If myTimeZone IsNot Nothing Then
                Comp &= vbNewLine & Traduc(6525) & " " & myTimeZone.StandardName
            End If

        End Try


        Return Comp

    End Function

    ''' <summary>
    ''' Returns the non-empty lines not starting with # from the hosts and lmhosts.sam files, each
    ''' file's lines preceded by a header line. The folder is built from the drive root of Program
    ''' Files, so C:\Program Files gives C:\Windows\System32\Drivers\Etc\. Returns Nothing only when
    ''' neither file exists.
    ''' </summary>
    Public Function ComprobarHosts() As List(Of String)
        Dim Ruta As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles.Substring(0, 3) & "Windows\System32\Drivers\Etc\"
        Dim Fichero1 As String = "hosts"
        Dim Fichero2 As String = "lmhosts.sam"
        Dim Errores As New List(Of String)

        If My.Computer.FileSystem.FileExists(Ruta & Fichero1) Then
            Dim Stream As New StreamReader(Ruta & Fichero1)
            Errores.Add("---------------Contenido Fichero HOSTS---------------")
            While Stream.Peek() <> -1
                Dim lectura = Stream.ReadLine()
                If lectura.StartsWith("#") Then Continue While
                If Not String.IsNullOrEmpty(lectura) Then
                    Errores.Add(lectura)
                End If
            End While

            Stream.Close()

        End If

        If My.Computer.FileSystem.FileExists(Ruta & Fichero2) Then
            Dim Stream As New StreamReader(Ruta & Fichero2)
            Errores.Add("---------------Contenido Fichero LMHOSTS---------------")

            While Stream.Peek() <> -1
                Dim lectura = Stream.ReadLine()
                If lectura.StartsWith("#") Then Continue While
                If Not String.IsNullOrEmpty(lectura) Then
                    Errores.Add(lectura)
                End If
            End While

            Stream.Close()
        End If

        If Errores.Count > 0 Then
            Return Errores
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Deletes each listed backup folder with its contents; the first failure stops the loop and
    ''' returns a translated message plus that folder, leaving the remaining folders in place.
    ''' </summary>
    Public Function Borrar_lista_copias(lista As List(Of String)) As String
        For Each copia In lista
            Try


                My.Computer.FileSystem.DeleteDirectory(copia, FileIO.DeleteDirectoryOption.DeleteAllContents)

            Catch ex As Exception
                Return Traduc(6530) + copia
            End Try
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Lists subfolders of CopiasSeguridad, beside the application folder, whose names split on -
    ''' into at least three parts: prefix, date as yyyyMMdd and time as HHmmss. Fecha becomes
    ''' dd/MM/yyyy and Hora HH:mm:ss by character position, and Tipo maps the prefix through
    ''' Tipo_copia. A missing base folder returns Nothing; a date or time part shorter than 8 or 6
    ''' characters makes Substring throw out of this method.
    ''' </summary>
    Public Function Listado_copias() As DataTable
        Dim Lista As New DataTable
        Lista.TableName = "Listado Copias"
        Lista.Columns.Add("Tipo", GetType(String))
        Lista.Columns.Add("Fecha", GetType(String))
        Lista.Columns.Add("Hora", GetType(String))
        Lista.Columns.Add("Ruta", GetType(String))


        Dim Nuevafila As DataRow
        Dim Fecha() As String
        Dim CarpetaBase As String = My.Computer.FileSystem.GetParentPath(My.Application.Info.DirectoryPath) + "\CopiasSeguridad"
        Dim Carpetas As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

        With My.Computer.FileSystem
            Try
                Carpetas = .GetDirectories(CarpetaBase)
            Catch ex As Exception
                Return Nothing
            End Try

            For Each Directorio In Carpetas
                ' Replace strips the base path so only the folder's own name is split.
                Fecha = Directorio.Replace(CarpetaBase & "\", "").Split("-"c)
                If Fecha.Length > 2 Then
                    Nuevafila = Lista.NewRow
                    Nuevafila("Ruta") = Directorio
                    Nuevafila("Tipo") = Tipo_copia(Fecha(0))
                    Nuevafila("Fecha") = String.Format("{0}/{1}/{2}", Fecha(1).Substring(6, 2), Fecha(1).Substring(4, 2), Fecha(1).Substring(0, 4))
                    Nuevafila("Hora") = String.Format("{0}:{1}:{2}", Fecha(2).Substring(0, 2), Fecha(2).Substring(2, 2), Fecha(2).Substring(4, 2))
                    Lista.Rows.Add(Nuevafila)
                End If
            Next

        End With

        Return Lista
    End Function

    ''' <summary>
    ''' Maps a backup folder prefix to its three-letter type code; any other prefix gives ?.
    ''' </summary>
    Private Function Tipo_copia(tipo As String) As String
        Select Case tipo
            Case "Knv"
                Return "Knv"
            Case "CopiaBDP"
                Return "Cop"
            Case "TrpBDP"
                Return "Trp"
            Case Else
                Return "?"
        End Select
    End Function

    ''' <summary>
    ''' Checks one port in one of two ways. comprobacion 0 looks for it among the ports netstat
    ''' reports and returns a translated message when it is absent. 1 tries to listen on the port at
    ''' the host's first resolved address: success means the port is free and returns "", and a
    ''' SocketException returns a message with its code. Any other value returns "", and the address
    ''' is resolved in every case.
    ''' </summary>
    Public Function ComprobarEstadoPuerto(Port As Integer, comprobacion As Integer) As String
        Dim ipAddress() As IPAddress = Dns.GetHostEntry(Dns.GetHostName()).AddressList
        Dim EndPoint As IPEndPoint = New IPEndPoint(ipAddress(0), Port)
        Dim Puertos As List(Of Integer)

        Select Case comprobacion
            Case 0
                Puertos = ListarPuertosActivos()
                If Not Puertos Is Nothing AndAlso Puertos.Contains(Port) Then
                    Return ""
                Else
                    Return String.Format(Traduc(6531), Port)
                End If

            Case 1
                Try
                    Dim listener As New TcpListener(EndPoint)
                    listener.Start()
                    listener.Stop()
                Catch SE As SocketException

                    Return String.Format(Traduc(6532), Port, SE.ErrorCode, SE.Message)

                End Try

        End Select

        Return ""
    End Function

    Public Function ListarPuertosActivos() As List(Of Integer)
        Dim Puertos As New List(Of Integer)
        Dim Puerto As Integer
        Dim Ip As Integer

        Try

            Dim tcpproc As New Process

            'This will have netstat.exe on-the-fly when running this function
            tcpproc.StartInfo.FileName = "netstat.exe"

            tcpproc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            tcpproc.StartInfo.Arguments = "-an" '-an = all connections'
            tcpproc.StartInfo.RedirectStandardOutput = True
            tcpproc.StartInfo.UseShellExecute = False
            tcpproc.StartInfo.CreateNoWindow = True

            tcpproc.Start()


            Dim tcpstream As String = tcpproc.StandardOutput.ReadToEnd
            ' This will be what we read .
            tcpproc.WaitForExit()

            Dim szAddrIndex As Integer = 0
            Dim szPortIndex As Integer = 0

            Const szMatchString As String = ":"
            Const szMatchString2 As String = " "


            ' Each pass searches from just past the previous colon; IndexOf returning -1 ends the
            ' loop.
            Do While szAddrIndex < tcpstream.Length Or szAddrIndex = -1

                'Sets the szAddrIndex var to the current string 
                'as well as the position of the last found ":" or 'szMatchString'
                szAddrIndex = tcpstream.IndexOf(szMatchString, szAddrIndex)

                'If we find no more occurrences of ":" or all of them are read
                If szAddrIndex = -1 Then Exit Do

                szPortIndex = szAddrIndex
                szPortIndex = tcpstream.IndexOf(szMatchString2, szPortIndex)
                'Loop will continue incrementing to next found/read occurrence
                'if there was one
                szAddrIndex = szAddrIndex + 1

                ' Text that is not a number, such as ]:135 inside an IPv6 address, fails CInt, and
                ' a missing space (-1) makes Substring throw; in both cases Puerto keeps its
                ' previous value, already in the list, so nothing is added and a later colon
                ' yields the real port.
                Try
                    Puerto = CInt(tcpstream.Substring(szAddrIndex, szPortIndex - szAddrIndex))
                Catch ex As Exception
                End Try

                If Puerto <> 0 AndAlso Not Puertos.Contains(Puerto) Then Puertos.Add(Puerto)
            Loop

            tcpproc.Close()
        Catch Ex As Exception
            Return Nothing
        End Try

        Return Puertos

    End Function

    ''' <summary>
    ''' Returns the raw text output of ipconfig /all, or Nothing if the process cannot be run.
    ''' </summary>
    Public Function ListarIPs() As String

        Dim Puertos As New List(Of Integer)


        Dim tcpstream As String
        Try

            Dim tcpproc As New Process()
            tcpproc.StartInfo.FileName = "ipconfig.exe"
            tcpproc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            tcpproc.StartInfo.Arguments = "/all"
            tcpproc.StartInfo.RedirectStandardOutput = True
            tcpproc.StartInfo.UseShellExecute = False
            tcpproc.StartInfo.CreateNoWindow = True
            tcpproc.Start()
            tcpstream = tcpproc.StandardOutput.ReadToEnd()
            tcpproc.WaitForExit()
            tcpproc.Close()
        Catch Ex As Exception
            Return Nothing
        End Try

        Return tcpstream

    End Function

    ''' <summary>
    ''' Display names of the services whose status is Running; Nothing if the service list cannot be
    ''' read.
    ''' </summary>
    Public Function ListarServiciosActivos() As List(Of String)
        Dim Servicios() As ServiceController
        Dim Activos As New List(Of String)


        Try

            Servicios = ServiceController.GetServices
            For i As Integer = 0 To Servicios.Length - 1 Step 1
                If Servicios(i).Status = ServiceControllerStatus.Running Then
                    Activos.Add(Servicios(i).DisplayName)
                End If
            Next

        Catch ex As Exception
            Return Nothing
        End Try

        Return Activos
    End Function

    ''' <summary>
    ''' Binds My.User to the current Windows identity before the role check, so the answer reflects
    ''' the account running the process; RenombrarBD uses it to choose its strategy.
    ''' </summary>
    Public Function EsAdministrador() As Boolean
        My.User.InitializeWithWindowsUser()

        Return My.User.IsInRole(BuiltInRole.Administrator)

    End Function

    ''' <summary>
    ''' Opens and closes a connection to test the string; the result is logged to ChkInf.log (type
    ''' 5), and "" or the exception message is returned.
    ''' </summary>
    Public Function Probar_Conexion(conexion As String) As String
        Dim Conex As New SqlClient.SqlConnection(conexion)


        Try
            Conex.Open()
            Conex.Close()
            Escribir_log(zLogs, Date.Now + "> Conexión establecida con correctamente", 5)

            Return ""
        Catch ex As Exception
            Escribir_log(zLogs, Date.Now + "> Error en la cadena de conexión: " & ex.Message, 5)
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Appends one entry, preceded by a newline, to the file chosen by tipo inside folder ruta,
    ''' creating the folder if needed; e.g. 0 writes ChkCop.log and 4 ChkRes.log. A tipo outside 0
    ''' to 10 leaves ruta pointing at the folder itself, so the write fails and -1 is returned; 0
    ''' means the entry was written.
    ''' </summary>
    Private Function Escribir_log(ruta As String, log As String, tipo As Integer) As Integer
        If Not My.Computer.FileSystem.DirectoryExists(ruta) Then
            My.Computer.FileSystem.CreateDirectory(ruta)
        End If

        Select Case tipo
            Case 0
                ruta &= "\ChkCop.log"
            Case 1
                ruta &= "\ChkRen.log"
            Case 2
                ruta &= "\ChkBor.log"
            Case 3
                ruta &= "\ChkResP.log"
            Case 4
                ruta &= "\ChkRes.log"
            Case 5
                ruta &= "\ChkInf.log"
            Case 6
                ruta &= "\ChkProc.log"
            Case 7
                ruta &= "\ChkMdf.log"
            Case 8
                ruta &= "\ChkConst.log"
            Case 9
                ruta &= "\HReindexa.log"
            Case 10
                ruta &= "\HExec.log"
        End Select
        log = vbNewLine + log

        Try
            My.Computer.FileSystem.WriteAllText(ruta, log, True)
        Catch ex As Exception
            Return -1
        End Try


        Return 0
    End Function

End Class
