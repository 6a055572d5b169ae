' Compares the schemas of two SQL Server databases through their catalog views and alters one of
' them to match the other. A reference database (bd_nueva, or the restored copy in
' Convertir_De_Copia) supplies the target structure, and a working database (bd_antigua or
' bd_copia) is changed in place. The obtener_* functions read the differences into DataTables. The
' eliminar_*, crear_* and modificar_tablas functions turn those tables into DROP, CREATE and ALTER
' statements, and Convertir_TODO and Convertir_De_Copia run them in a fixed order between a
' backup/restore step and a final drop-and-rename step. Progress goes out through the
' estado_conversion event and failures are appended to a log file; query helpers return Nothing on
' failure, while action helpers return an empty string on success and an error text otherwise.
Imports CapaUtil.zClsAplicacion
Imports CapaUtil.ConexRenverel
Imports CapaUtil.zClsRutas
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports Newtonsoft.Json
''' <summary>
''' Most functions open their own SqlConnection from the connection string they receive. A USE
''' statement issued in one function therefore never reaches another, so each writer repeats USE
''' before its DDL. crear_restricciones_DF is the exception: it runs on the caller's already-open
''' connection and inherits that connection's USE. Names of tables, constraints and columns are
''' spliced into the SQL text inside square brackets, and database names are spliced in the same
''' way.
''' </summary>
Public Class zClsConversionDatos
    ''' <summary>
    ''' Raised with a human-readable progress or error line at almost every step, and also with the
    ''' messages forwarded from the copias helper, so one handler can show the whole conversion log.
    ''' </summary>
    Public Event estado_conversion(estado As String)
    ''' <summary>
    ''' Backup, restore, drop and rename operations are delegated to this helper; its Estado_Copia
    ''' event is forwarded through copias_Estado_Copia so its progress reaches the same
    ''' estado_conversion subscribers.
    ''' </summary>
    Dim WithEvents copias As New zClsHerramientasSQL

    ''' <summary>
    ''' Returns the tables whose names exist in both databases, with each side's object_id. Both
    ''' Convertir_* drivers test the result only against Nothing before going on, which makes it the
    ''' first point where an unreachable database stops the run.
    ''' </summary>
    Private Function obtener_tablas_todas(conexion As String, bd_nueva As String, bd_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dim error_apertura As Boolean = False

        Dt.TableName = "Tablas Todas"
        Dt.Columns.Add("name")
        Dt.Columns.Add("object_id")
        Dt.Columns.Add("object_id_antigua")
        Try
            Sqlconexion.Open()
            ' The inner join on name means a table present in only one database never appears
            ' here; tables are matched by name alone, whatever their schema.
            Sql = String.Format("select tnueva.name,tnueva.object_id,tantigua.object_id as object_id_antigua from [{0}].sys.tables as tnueva inner join [{1}].sys.tables as tantigua on tnueva.name=tantigua.name", bd_nueva, bd_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Tablas Modificadas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Filas("object_id") = Lector("object_id")
                Filas("object_id_antigua") = Lector("object_id_antigua")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
        Catch ex As Exception
            ' The exception itself is dropped; the flag only routes control to the error branch
            ' below once Finally has closed the connection.
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        ' Nothing signals failure to the caller, which turns it into its own error text rather
        ' than inspecting an empty table.
        If error_apertura Then
            RaiseEvent estado_conversion("Error recuperando tablas de BD ******************************************")
            Escribir_log(Rutas.Logs, "Error recuperando tablas de la Base de Datos")
            Return Nothing
        Else
            RaiseEvent estado_conversion("Tablas de la BD recuperadas correctamente")
            Return Dt
        End If

    End Function

    ''' <summary>
    ''' Finds tables whose name exists in bd_nueva but not in bd_antigua, keeping the object_id from
    ''' bd_nueva so crear_tablas can read their columns. It builds two intermediate lists on one
    ''' connection and then filters the first by the second.
    ''' </summary>
    Public Function obtener_tablas_nuevas(conexion As String, bd_nueva As String, bd_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Dt_temp As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dt.TableName = "Tablas Nuevas"
        Dt.Columns.Add("name")
        Dt.Columns.Add("object_id")
        Dt_temp.TableName = "Tabla Temporal"
        Dt_temp.Columns.Add("name")
        Try
            Sqlconexion.Open()
            ' EXCEPT over the (name, object_id) pair returns tables that are truly new and also
            ' tables present on both sides whose object_id differs, so this list alone is too
            ' wide.
            Sql = String.Format("SELECT name,object_id FROM [{0}].sys.tables EXCEPT SELECT name,object_id FROM [{1}].sys.tables", bd_nueva, bd_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Tablas Nuevas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Filas("object_id") = Lector("object_id")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            ' The name-only EXCEPT gives the true set of new names; it is kept in Dt_temp so the
            ' loop at the end can trim the first list.
            Sql = String.Format("SELECT name FROM [{0}].sys.tables EXCEPT SELECT name FROM [{1}].sys.tables", bd_nueva, bd_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Tablas Nuevas...")

            While Lector.Read
                Filas = Dt_temp.NewRow
                Filas("name") = Lector("name")
                Dt_temp.Rows.Add(Filas)

            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Tablas Nuevas Recuperadas.")
        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de tablas nuevas****************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando tablas nuevas")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        ' Example: table Clientes exists in both databases with ids 101 and 205, so the first
        ' query returns it but the second does not; its row is deleted here. Rows added without
        ' AcceptChanges become Detached on Delete, so later Select calls no longer return them.
        For Each Filas In Dt.Select
            If Dt_temp.Select("name='" & Filas("name").ToString & "'").Length <= 0 Then
                Filas.Delete()
            End If
        Next
        Return Dt
    End Function

    ''' <summary>
    ''' Returns the tables present in both databases whose sys.tables row differs in any column,
    ''' with the object_id from each side. PksEliminadas and FksEliminadas start False and are set
    ''' by eliminar_restricciones when it drops keys, which later decides which modified tables get
    ''' keys re-created.
    ''' </summary>
    Public Function obtener_tablas_modificadas(conexion As String, bd_nueva As String, bd_antigua As String, dtNuevas As DataTable) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dt.TableName = "Tablas Modificadas"
        Dt.Columns.Add("name")
        Dt.Columns.Add("object_id")
        Dt.Columns.Add("object_id_antigua")
        Dt.Columns.Add("PksEliminadas")
        Dt.Columns.Add("FksEliminadas")
        Try
            Sqlconexion.Open()
            ' EXCEPT over SELECT * compares every column of sys.tables, object_id and dates
            ' included, so any such difference marks the table as modified. The join back to
            ' bd_antigua keeps only names that exist there, and sysdiagrams is excluded by name.
            Sql = String.Format("with cte as ( SELECT * FROM [{0}].sys.tables EXCEPT SELECT * FROM [{1}].sys.tables) select cte.name,cte.object_id,t.object_id as object_id_antigua from [{1}].sys.tables as t inner join cte on cte.name=t.name where cte.name<>N'sysdiagrams'", bd_nueva, bd_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Tablas Modificadas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Filas("object_id") = Lector("object_id")
                Filas("object_id_antigua") = Lector("object_id_antigua")
                ' The columns are untyped, so these flags are stored as the text False;
                ' eliminar_restricciones writes True into the same columns.
                Filas("PksEliminadas") = False
                Filas("FksEliminadas") = False
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            ' The connection is closed explicitly on success because this function has no Finally;
            ' the Catch branch closes it when an exception leaves it open.
            Sqlconexion.Close()

            RaiseEvent estado_conversion("Información Tablas Modificadas Recuperadas.")


        Catch ex As Exception
            If Sqlconexion.State = ConnectionState.Open Then Sqlconexion.Close()
            RaiseEvent estado_conversion("Error al recuperar información de tablas modificadas*************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando tablas modificadas")
            Return Nothing
        End Try

        ' Any name also listed in dtNuevas is removed, so a table is handled either by
        ' crear_tablas or by modificar_tablas, never by both.
        For Each Filas In Dt.Select
            If dtNuevas.Select("name='" & Filas("name").ToString & "'").Length > 0 Then
                Filas.Delete()
            End If

        Next
        Return Dt
    End Function

    ''' <summary>
    ''' Lists table names present in bd_antigua and absent from bd_nueva; eliminar_tablas drops them
    ''' from the working database.
    ''' </summary>
    Public Function obtener_tablas_eliminadas(conexion As String, bd_nueva As String, bd_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dt.TableName = "Tablas Eliminadas"

        Dt.Columns.Add("name")

        Try
            Sqlconexion.Open()
            ' The database arguments are swapped compared with obtener_tablas_nuevas: here the old
            ' side comes first in the EXCEPT.
            Sql = String.Format("SELECT name FROM [{0}].sys.tables EXCEPT SELECT name FROM [{1}].sys.tables", bd_antigua, bd_nueva)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Tablas Eliminadas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            Sqlconexion.Close()
            RaiseEvent estado_conversion("Información Tablas Eliminadas Recuperadas.")

        Catch ex As Exception
            If Sqlconexion.State = ConnectionState.Open Then Sqlconexion.Close()
            RaiseEvent estado_conversion("Error al recuperar información de tablas eliminadas************************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando tablas eliminadas")
            Return Nothing
        End Try

        Return Dt
    End Function

    ''' <summary>
    ''' Lists view names present in bd_antigua and absent from bd_nueva; eliminar_vistas drops these
    ''' before any table changes.
    ''' </summary>
    Private Function obtener_vistas_eliminadas(conexion As String, bd_nueva As String, bd_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dim error_apertura As Boolean = False

        Dt.TableName = "Vistas Eliminadas"
        Dt.Columns.Add("name")

        Try
            Sqlconexion.Open()
            ' Views are matched by name only; a view that exists on both sides with a different
            ' definition is handled through obtener_vistas instead.
            Sql = String.Format("SELECT name FROM [{0}].sys.views EXCEPT SELECT name FROM [{1}].sys.views", bd_antigua, bd_nueva)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Vistas Eliminadas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Vistas Eliminadas Recuperada")

        Catch ex As Exception
            error_apertura = True
            ' The raw exception text is raised before the generic error line so the subscriber
            ' sees the server's reason.
            RaiseEvent estado_conversion(ex.Message)
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al recuperar información de vistas eliminadas***********************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando vistas eliminadas")
            Return Nothing
        Else
            Return Dt
        End If
    End Function

    ''' <summary>
    ''' Lists view names present in bd_nueva and absent from bd_antigua. eliminar_vistas uses them
    ''' to strike those views from the drop list, since they do not yet exist in the working
    ''' database.
    ''' </summary>
    Public Function obtener_vistas_nuevas(conexion As String, bd_nueva As String, bd_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dim error_apertura As Boolean = False

        Dt.TableName = "Vistas Nuevas"
        Dt.Columns.Add("name")

        Try
            Sqlconexion.Open()
            ' Same shape as obtener_vistas_eliminadas with the two database names in the opposite
            ' order.
            Sql = String.Format("SELECT name FROM [{0}].sys.views EXCEPT SELECT name FROM [{1}].sys.views", bd_nueva, bd_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Vistas Nuevas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()

            RaiseEvent estado_conversion("Información Vistas Nuevas Recuperada")

        Catch ex As Exception
            error_apertura = True
            RaiseEvent estado_conversion(ex.Message)
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al recuperar información de vistas nuevas**********************************************")
            Escribir_log(Rutas.Logs, "Error recuperando vistas nuevas")
            Return Nothing
        Else
            Return Dt
        End If
    End Function

    ''' <summary>
    ''' Returns every view of bd_nueva whose sys.views row differs from bd_antigua, together with
    ''' its full definition from sys.sql_modules. crear_vistas executes these definitions to rebuild
    ''' the views. The result therefore also contains views that are entirely new, which
    ''' eliminar_vistas filters out before dropping.
    ''' </summary>
    Public Function obtener_vistas(conexion As String, bd_nueva As String, bd_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dim error_apertura As Boolean = False

        Dt.TableName = "Vistas Modificadas"
        Dt.Columns.Add("name")
        Dt.Columns.Add("definition")
        Dt.Columns.Add("object_id")
        Try
            Sqlconexion.Open()
            ' Ordering by create_date means views created earlier in the reference database are
            ' tried first by crear_vistas, which reduces, but does not remove, the retry passes
            ' needed for views that depend on other views.
            Sql = String.Format(" with cte as ( select * from [{0}].sys.views except select * from [{1}].sys.views ) select * from [{0}].sys.sql_modules as t " _
                               & " inner Join cte on t.object_id=cte.object_id order by create_date", bd_nueva, bd_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Vistas Modificadas...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Filas("definition") = Lector("definition")
                Filas("object_id") = Lector("object_id")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Vistas Modificadas Recuperadas.")
        Catch ex As Exception
            error_apertura = True
            RaiseEvent estado_conversion(ex.Message)
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al recuperar información de vistas modificadas*************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando vistas modificadas")
            Return Nothing
        Else
            Return Dt
        End If
    End Function

    ''' <summary>
    ''' Reads every column of one table in bd_nueva with its type name, byte length, precision,
    ''' scale and nullability; crear_tablas passes the result to formatear_columnas to build CREATE
    ''' TABLE.
    ''' </summary>
    Private Function obtener_columnas(conexion As String, bd_nueva As String, object_id As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Columnas y Tipos"
        Dt.Columns.Add("nombre_col")
        Dt.Columns.Add("nombre_tipo")
        Dt.Columns.Add("longitud")
        Dt.Columns.Add("precision")
        Dt.Columns.Add("escala")
        Dt.Columns.Add("nulo")
        Try
            Sqlconexion.Open()
            ' The SELECT lists its six fields in the same order as the DataTable columns above,
            ' which the positional copy below depends on; reordering either side misplaces values.
            Sql = String.Format("SELECT c.name AS nombre_col ,t.name AS nombre_tipo,c.max_length,c.precision,c.scale,c.is_nullable FROM [{0}].sys.columns AS c JOIN [{0}].sys.types AS t ON c.user_type_id=t.user_type_id WHERE c.object_id = {1}", bd_nueva, object_id)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            While Lector.Read

                Filas = Dt.NewRow
                ' Copies by position, so longitud receives sys.columns.max_length in bytes, with
                ' -1 for MAX types.
                For I = 0 To Dt.Columns.Count - 1
                    Filas(I) = Lector(I)
                Next
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            Sqlconexion.Close()
            Return Dt
        Catch ex As Exception
            If Sqlconexion.State = ConnectionState.Open Then Sqlconexion.Close()
            Escribir_log(Rutas.Logs, "Error recuperando columnas")
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Returns the names of the columns present in the new version of a table and absent from the
    ''' old one. Only nombre_col is filled; modificar_tablas copies the type data into these rows
    ''' from obtener_columnas_modificadas before formatting them.
    ''' </summary>
    Private Function obtener_columnas_nuevas(conexion As String, bd_nueva As String, bd_antigua As String, object_id_nueva As String, object_id_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Columnas y Tipos"
        Dt.Columns.Add("nombre_col")
        Dt.Columns.Add("nombre_tipo")
        Dt.Columns.Add("longitud")
        Dt.Columns.Add("precision")
        Dt.Columns.Add("escala")
        Dt.Columns.Add("nulo")
        Try
            Sqlconexion.Open()
            ' Both sides filter by their own object_id, because the same table usually has
            ' different ids in the two databases.
            Sql = String.Format("SELECT c.name AS nombre_col FROM [{0}].sys.columns AS c where object_id={1} except SELECT c.name AS nombre_col FROM [{2}].sys.columns AS c where object_id={3}", bd_nueva, object_id_nueva, bd_antigua, object_id_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            While Lector.Read

                Filas = Dt.NewRow
                ' The other five columns stay empty here; formatear_columnas would otherwise match
                ' no type case and emit nothing for the column.
                Filas("nombre_col") = Lector("nombre_col")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            Sqlconexion.Close()
            Return Dt
        Catch ex As Exception
            If Sqlconexion.State = ConnectionState.Open Then Sqlconexion.Close()
            Escribir_log(Rutas.Logs, "Error recuperando columnas nuevas")
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Returns the new-side definition of every column whose name, type, length, precision, scale,
    ''' nullability or default object differs from the old side. A brand-new column has no match at
    ''' all, so it also appears here, which is why modificar_tablas merges this table into the list
    ''' of new columns.
    ''' </summary>
    Private Function obtener_columnas_modificadas(conexion As String, bd_nueva As String, bd_antigua As String, object_id_nueva As String, object_id_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Columnas y Tipos"
        Dt.Columns.Add("nombre_col")
        Dt.Columns.Add("nombre_tipo")
        Dt.Columns.Add("longitud")
        Dt.Columns.Add("precision")
        Dt.Columns.Add("escala")
        Dt.Columns.Add("nulo")
        Try
            Sqlconexion.Open()
            ' Including default_object_id means a column whose default constraint object differs
            ' between the databases is treated as modified even when its type is unchanged.
            Sql = String.Format("SELECT c.name AS nombre_col, t.name AS nombre_tipo,c.max_length,c.precision,c.scale,c.is_nullable, c.default_object_id FROM [{0}].sys.columns AS c JOIN [{0}].sys.types AS t ON " _
                              & "c.user_type_id=t.user_type_id where object_id={1} except SELECT c.name AS nombre_col, t.name AS nombre_tipo,c.max_length,c.precision,c.scale,c.is_nullable, c.default_object_id FROM [{2}].sys.columns AS c JOIN [{2}].sys.types AS t ON " _
                              & "c.user_type_id=t.user_type_id where object_id={3}", bd_nueva, object_id_nueva, bd_antigua, object_id_antigua)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            While Lector.Read

                Filas = Dt.NewRow
                ' The loop stops at the sixth DataTable column, so the seventh selected field,
                ' default_object_id, is used only for the comparison and never stored.
                For I = 0 To Dt.Columns.Count - 1
                    Filas(I) = Lector(I)
                Next
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            Sqlconexion.Close()
            Return Dt
        Catch ex As Exception
            If Sqlconexion.State = ConnectionState.Open Then Sqlconexion.Close()
            Escribir_log(Rutas.Logs, "Error recuperando columnas modificadas")
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Returns the names of columns present in the old version of a table and absent from the new
    ''' one; modificar_tablas, eliminar_columnas and Generar_fichero_cambios turn them into DROP
    ''' COLUMN lists or reports.
    ''' </summary>
    Private Function obtener_columnas_eliminadas(conexion As String, bd_nueva As String, bd_antigua As String, object_id_nueva As String, object_id_antigua As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Columnas y Tipos"
        Dt.Columns.Add("nombre_col")
        Try
            Sqlconexion.Open()
            ' Old side first in the EXCEPT, the reverse of obtener_columnas_nuevas.
            Sql = String.Format("SELECT c.name AS nombre_col FROM [{0}].sys.columns AS c where object_id={1} except SELECT c.name AS nombre_col FROM [{2}].sys.columns AS c where object_id={3}", bd_antigua, object_id_antigua, bd_nueva, object_id_nueva)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            While Lector.Read

                Filas = Dt.NewRow
                Filas("nombre_col") = Lector("nombre_col")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            Sqlconexion.Close()
            Return Dt
        Catch ex As Exception
            If Sqlconexion.State = ConnectionState.Open Then Sqlconexion.Close()
            Escribir_log(Rutas.Logs, "Error recuperando columnas eliminadas")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns the primary-key and unique-constraint indexes of tables in bd1 whose (object_id,
    ''' name) pair has no match in bd2. Convertir_TODO calls it in both directions: new-to-old gives
    ''' the keys to create, old-to-new gives the keys that eliminar_restricciones may drop.
    ''' </summary>
    Private Function obtener_PKs(conexion As String, bd1 As String, bd2 As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Claves Primarias"
        Dt.Columns.Add("name")
        Dt.Columns.Add("type")
        Dt.Columns.Add("type_desc")
        Dt.Columns.Add("object_id")
        Dt.Columns.Add("is_primary_key")
        Dt.Columns.Add("is_unique_constraint")
        Dt.Columns.Add("Tname")
        Try
            Sqlconexion.Open()
            ' Tname carries the table name so later code can select keys by table; type_desc holds
            ' the index kind text, which crear_restricciones_PK places after PRIMARY KEY or
            ' UNIQUE.
            Sql = String.Format("with cte as ( select object_id,name from [{0}].sys.tables" _
                                & " except select object_id,name from [{1}].sys.tables )" _
                                & " select t.object_id, t.name,t.type,t.type_desc,t.is_primary_key,t.is_unique_constraint, cte.name as Tname from [{0}].sys.indexes as t " _
                                & " inner Join cte on t.object_id=cte.object_id where  t.is_primary_key =1 OR t.is_unique_constraint=1", bd1, bd2)
            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Claves Primarias...")

            While Lector.Read

                Filas = Dt.NewRow
                Filas("name") = Lector("name")
                Filas("type") = Lector("type")
                Filas("type_desc") = Lector("type_desc")
                Filas("object_id") = Lector("object_id")
                Filas("is_primary_key") = Lector("is_primary_key")
                Filas("is_unique_constraint") = Lector("is_unique_constraint")
                Filas("Tname") = Lector("Tname")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Claves Primarias Recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de claves primarias************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando Claves Primarias")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        Return Dt

    End Function
    ''' <summary>
    ''' Lists the columns of every primary-key constraint in one database, keyed by table object_id,
    ''' so crear_restricciones_PK can build the column list of each key.
    ''' </summary>
    Private Function obtener_columnas_PKs(conexion As String, bd As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Claves Primarias"
        Dt.Columns.Add("object_id")
        Dt.Columns.Add("Tname")
        Dt.Columns.Add("Colname")

        Try
            Sqlconexion.Open()
            ' The catalog views in the next query are not prefixed with a database name, so this
            ' USE on the same connection is what points them at bd.
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' Rows are ordered by column_id, so crear_restricciones_PK lists key columns in table
            ' column order; key_ordinal is selected but not stored.
            Sql = String.Format("select t.object_id as TobjectID,t.name as Tname, k.name as Cname, k.type_desc as C_type, c.name as Colname, ic.key_ordinal AS ORDINAL_POSITION from sys.key_constraints as k " _
                                & " join sys.tables as t on t.object_id = k.parent_object_id " _
                                & " join sys.schemas as s on s.schema_id = t.schema_id" _
                                & " join sys.index_columns as ic on ic.object_id = t.object_id  and ic.index_id = k.unique_index_id " _
                                & " join sys.columns as c    on c.object_id = t.object_id   and c.column_id = ic.column_id" _
                                & " where K.TYPE_DESC='PRIMARY_KEY_CONSTRAINT' and t.name<>'sysdiagrams' order by c.column_id")

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Columnas de Claves Primarias...")

            While Lector.Read

                Filas = Dt.NewRow
                Filas("object_id") = Lector("Tobjectid")
                Filas("Tname") = Lector("Tname")
                Filas("Colname") = Lector("Colname")

                Dt.Rows.Add(Filas)
            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Columnas de Claves Primarias Recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de columnas de claves primarias*************************************")
            Escribir_log(Rutas.Logs, "Error recuperando columnas de claves primarias")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        Return Dt

    End Function
    ''' <summary>
    ''' Same query as obtener_columnas_PKs filtered to unique constraints. Cname is kept because a
    ''' table can hold several unique constraints, and crear_restricciones_PK picks each one's
    ''' columns by object_id plus constraint name.
    ''' </summary>
    Private Function obtener_columnas_UN(conexion As String, bd As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Claves Unique"
        Dt.Columns.Add("object_id")
        Dt.Columns.Add("Cname")
        Dt.Columns.Add("Tname")
        Dt.Columns.Add("Colname")

        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            Sql = String.Format("select t.object_id as TobjectID,t.name as Tname, k.name as Cname, k.type_desc as C_type, c.name as Colname, ic.key_ordinal AS ORDINAL_POSITION from sys.key_constraints as k " _
                                & " join sys.tables as t on t.object_id = k.parent_object_id " _
                                & " join sys.schemas as s on s.schema_id = t.schema_id" _
                                & " join sys.index_columns as ic on ic.object_id = t.object_id  and ic.index_id = k.unique_index_id " _
                                & " join sys.columns as c    on c.object_id = t.object_id   and c.column_id = ic.column_id" _
                                & " where K.TYPE_DESC='UNIQUE_CONSTRAINT' and t.name<>'sysdiagrams' order by c.column_id")

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Columnas de Claves Unique...")

            While Lector.Read

                Filas = Dt.NewRow
                ' The reader field is named TobjectID in the SELECT and stored under object_id,
                ' matching the filter used in crear_restricciones_PK.
                Filas("object_id") = Lector("TobjectID")
                Filas("Cname") = Lector("Cname")
                Filas("Tname") = Lector("Tname")
                Filas("Colname") = Lector("Colname")

                Dt.Rows.Add(Filas)
            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Columnas de Claves Unique Recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de columnas de claves unique*************************************")
            Escribir_log(Rutas.Logs, "Error recuperando columnas de claves unique")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        Return Dt

    End Function

    ''' <summary>
    ''' Reads every foreign-key column pair in bd and returns it in two shapes. Datosfk receives the
    ''' flat list, one row per column pair with an Eliminada flag, which eliminar_restricciones
    ''' consults and updates. The returned DataSet holds one DataTable per constraint, named after
    ''' it, which crear_restricciones_FK turns into ALTER TABLE statements.
    ''' </summary>
    Private Function obtener_FKs(conexion As String, bd As String, ByRef Datosfk As DataTable) As DataSet
        Dim Dt As New DataTable
        Dim Ds As New DataSet
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand
        Dim NameFK_all As New List(Of String)
        Dt.TableName = "Claves Foraneas"
        Dt.Columns.Add("TableName")
        Dt.Columns.Add("ColumnName")
        Dt.Columns.Add("Pos")
        Dt.Columns.Add("MasterTableName")
        Dt.Columns.Add("MasterColumnName")
        Dt.Columns.Add("ConstraintName")
        Dt.Columns.Add("Eliminada")
        Dim ListaConstraints() As DataRow
        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' Uses the older compatibility views (sysforeignkeys, sysobjects, syscolumns) of the
            ' database selected by USE. The CTE pairs each constraint id with its child table
            ' name, so the final join keeps only rows where the constraint belongs to that child
            ' table.
            Sql = "WITH ConstraintAndTableName AS (SELECT sysobjects1.name AS ChildTablename, sysobjects.id, sysobjects.parent_obj, sysobjects.name AS ConstraintName " _
                  & " FROM  sysforeignkeys INNER JOIN " _
                  & " sysobjects ON sysforeignkeys.constid = sysobjects.id AND" _
                  & " sysforeignkeys.fkeyid = sysobjects.parent_obj INNER JOIN " _
                  & " sysobjects AS sysobjects1 ON sysobjects.parent_obj = sysobjects1.id" _
                  & " ) Select DISTINCT syso1.name AS TableName, sysc1.name AS ColumnName," _
                  & " sysc1.colid AS Pos, syso2.name AS MasterTableName," _
                  & " sysc2.name AS MasterColumnName, ConstraintAndTableName.ConstraintName" _
                  & " FROM  sysforeignkeys sysfk INNER JOIN " _
                  & " sysobjects syso1 ON sysfk.fkeyid = syso1.id INNER JOIN " _
                  & " sysobjects syso2 ON sysfk.rkeyid = syso2.id INNER JOIN " _
                  & " syscolumns sysc1 ON sysfk.fkey = sysc1.colid AND" _
                  & " sysc1.id = syso1.id INNER JOIN " _
                  & " syscolumns sysc2 ON sysfk.rkey = sysc2.colid AND" _
                  & " sysc2.id = syso2.id INNER JOIN " _
                  & " ConstraintAndTableName ON sysfk.constid = ConstraintAndTableName.id" _
                  & " AND syso1.name = ConstraintAndTableName.ChildTablename order by Pos"

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Claves Foraneas...")

            While Lector.Read

                Filas = Dt.NewRow
                Filas("TableName") = Lector("TableName")
                Filas("ColumnName") = Lector("ColumnName")
                Filas("Pos") = Lector("Pos")
                Filas("MasterTableName") = Lector("MasterTableName")
                Filas("MasterColumnName") = Lector("MasterColumnName")
                Filas("ConstraintName") = Lector("ConstraintName")
                ' Every row starts as not dropped; eliminar_restricciones marks all rows of a
                ' constraint once it drops it, so a later call skips that constraint.
                Filas("Eliminada") = False

                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Claves Foraneas Recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de claves foraneas***************************")
            Escribir_log(Rutas.Logs, "Error recuperando claves foraneas")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        ' Groups the flat rows by constraint. Example: FK_Pedidos_Clientes with two column pairs
        ' yields two rows; the first occurrence copies both into a table named
        ' FK_Pedidos_Clientes, and NameFK_all makes the second occurrence a no-op, which also
        ' keeps the DataSet from receiving two tables with the same name.
        For i = 0 To Dt.Rows.Count - 1
            If Not NameFK_all.Contains(Dt.Rows(i)("ConstraintName").ToString) Then
                Dim tablaFK As DataTable = Dt.Clone
                ListaConstraints = Dt.Select("ConstraintName='" & Dt.Rows(i)("ConstraintName").ToString & "'")
                For a = 0 To ListaConstraints.Length - 1
                    tablaFK.ImportRow(ListaConstraints(a))
                Next
                NameFK_all.Add(Dt.Rows(i)("ConstraintName").ToString)
                tablaFK.TableName = Dt.Rows(i)("ConstraintName").ToString
                Ds.Tables.Add(tablaFK)

            End If
        Next
        ' Only set on success; on failure the function returns earlier and the caller's variable
        ' keeps its previous value.
        Datosfk = Dt
        Return Ds

    End Function
    ''' <summary>
    ''' Returns the column pairs of one named foreign key in bd, with child table, referenced table
    ''' and both column names; the constraint name is passed as a SQL parameter.
    ''' </summary>
    Private Function obtener_columnas_FKs(conexion As String, bd As String, nombre_Fk As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Columnas Claves Foraneas"
        Dt.Columns.Add("Fkname")
        Dt.Columns.Add("Tname")
        Dt.Columns.Add("Refname")
        Dt.Columns.Add("Cname")
        Dt.Columns.Add("RefCname")
        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' The foreign-key and table views are prefixed with bd, while sys.columns is not; the
            ' USE above makes both resolve to the same database.
            Sql = String.Format("SELECT fk.name as Fkname, t.name as Tname, t1.name as Refname, col.name as Cname, col2.name as RefCname from [{0}].sys.foreign_key_columns as fkcol " _
                                 & " inner join [{0}].sys.foreign_keys as fk on fkcol.constraint_object_id=fk.object_id " _
                                 & " inner join [{0}].sys.tables as t on fkcol.parent_object_id=t.object_id" _
                                 & " inner join [{0}].sys.tables as t1 on fkcol.referenced_object_id=t1.object_id " _
                                 & " inner join sys.columns as col on fkcol.parent_object_id=col.object_id AND fkcol.parent_column_id=col.column_id" _
                                 & " inner join sys.columns as col2 on fkcol.referenced_object_id=col2.object_id AND fkcol.referenced_column_id=col2.column_id" _
                                 & " where fk.name=@nombreFk", bd)

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.Parameters.AddWithValue("@nombreFk", nombre_Fk)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Columnas de Claves Foraneas...")

            While Lector.Read

                Filas = Dt.NewRow
                Filas("Fkname") = Lector("Fkname")
                Filas("Tname") = Lector("Tname")
                Filas("Refname") = Lector("Refname")
                Filas("Cname") = Lector("Cname")
                Filas("RefCname") = Lector("RefCname")

                Dt.Rows.Add(Filas)
            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Columnas de Claves Foraneas Recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de columnas de claves foraneas**********************************")
            Escribir_log(Rutas.Logs, "Error recuperando columnas de claves foraneas")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        Return Dt

    End Function

    ''' <summary>
    ''' Reads every default constraint of a database with its definition text and the table and
    ''' column it belongs to. formatear_columnas and crear_restricciones_DF re-create defaults from
    ''' it, and eliminar_restricciones_DF drops defaults using the old database's copy.
    ''' </summary>
    Public Function obtener_defaulConst(conexion As String, bd_nueva As String) As DataTable

        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Restricciones"
        Dt.Columns.Add("defaultName")
        Dt.Columns.Add("Definicion")
        Dt.Columns.Add("nombreTabla")
        Dt.Columns.Add("nombreColumna")

        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd_nueva)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' The join on both parent_column_id and parent_object_id is needed because column ids
            ' are only unique within one table.
            Sql = "select dc.name as defaultName,dc.definition as Definicion, t.name as nombreTabla,c.name as nombreColumna from sys.default_constraints as dc " _
                & "inner join sys.tables as t on dc.parent_object_id=t.object_id inner join sys.columns as c on dc.parent_column_id=c.column_id AND dc.parent_object_id=c.object_id"

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Restricciones...")

            While Lector.Read
                Filas = Dt.NewRow
                Filas("defaultName") = Lector("defaultName")
                Filas("Definicion") = Lector("Definicion")
                Filas("nombreTabla") = Lector("nombreTabla")
                Filas("nombreColumna") = Lector("nombreColumna")

                Dt.Rows.Add(Filas)
            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información de Restricciones recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de restricciones**********************************")
            Escribir_log(Rutas.Logs, "Error recuperando restricciones")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try
        Return Dt

    End Function

    ''' <summary>
    ''' Returns the non-heap indexes whose names start with IX on tables whose sys.tables row
    ''' differs between bd1 and bd2. Called new-to-old for indexes to create and old-to-new for
    ''' indexes to drop.
    ''' </summary>
    Private Function obtener_indices_IX(conexion As String, bd1 As String, bd2 As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Claves Primarias"
        Dt.Columns.Add("Tname")
        Dt.Columns.Add("TobjectId")
        Dt.Columns.Add("IXname")
        Dt.Columns.Add("Indice")
        Dt.Columns.Add("is_unique", GetType(Boolean))

        Try
            Sqlconexion.Open()
            ' EXCEPT over SELECT * selects the same set of tables as obtener_tablas_modificadas,
            ' plus tables that exist only in bd1, so indexes of new tables are included.
            Sql = String.Format("with cte as ( select * from [{0}].sys.tables" _
                                & " except select * from [{1}].sys.tables )" _
                                & " select cte.name as Tname,cte.object_id as TobjectId,t.name as IXname,t.index_id as Indice,t.is_unique " _
                                & " from [{0}].sys.indexes as t " _
                                & " inner Join cte on t.object_id=cte.object_id where t.type_desc <>'HEAP' and t.name like 'IX%'", bd1, bd2)

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información de indices...")

            While Lector.Read

                Filas = Dt.NewRow
                Filas("Tname") = Lector("Tname")
                Filas("TobjectId") = Lector("TobjectId")
                Filas("IXname") = Lector("IXname")
                Filas("Indice") = Lector("Indice")
                Filas("is_unique") = Lector("is_unique")
                Dt.Rows.Add(Filas)

            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información de indices recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de indices************************************************")
            Escribir_log(Rutas.Logs, "Error recuperando indices")
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        Return Dt

    End Function
    ''' <summary>
    ''' Lists the key columns of every IX-prefixed index in bd with their key position and sort
    ''' direction; crear_indices_IX picks the columns of each index by index name.
    ''' </summary>
    Private Function obtener_columnas_IX(conexion As String, bd As String) As DataTable
        Dim Dt As New DataTable
        Dim Sql As String
        Dim Filas As DataRow
        Dim Lector As SqlDataReader
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Mytimeout As SqlCommand

        Dt.TableName = "Indices"
        Dt.Columns.Add("Tobject")
        Dt.Columns.Add("Tname")
        Dt.Columns.Add("Indice")
        Dt.Columns.Add("IXname")
        Dt.Columns.Add("Colname")
        Dt.Columns.Add("PosCol")
        Dt.Columns.Add("DESC_key")
        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' Includes all tables of bd except sysdiagrams, not only the changed ones; the
            ' filtering by table happens through the index rows passed alongside.
            Sql = String.Format("select t.object_id as Tobject,t.name as Tname,k.index_id as Indice,k.name as IXname,c.name as Colname,ic.key_ordinal as PosCol, ic.is_descending_key as DESC_key from sys.indexes " _
                                & " as k join sys.tables as t on t.object_id = k.object_id" _
                                & " join sys.schemas as s on s.schema_id = t.schema_id" _
                                & " join sys.index_columns as ic on ic.object_id = t.object_id  and ic.index_id = k.index_id " _
                                & " join sys.columns as c    on c.object_id = t.object_id   and c.column_id = ic.column_id" _
                                & " where t.name<>'sysdiagrams' and k.type_desc<>'HEAP' and k.name like 'IX%'")

            Mytimeout = New SqlCommand(Sql, Sqlconexion)
            Mytimeout.CommandTimeout = 600
            Lector = Mytimeout.ExecuteReader()

            RaiseEvent estado_conversion("Recuperando Información Columnas de Indices...")

            While Lector.Read

                Filas = Dt.NewRow
                Filas("Tobject") = Lector("Tobject")
                Filas("Tname") = Lector("Tname")
                Filas("Indice") = Lector("Indice")
                Filas("IXname") = Lector("IXname")
                Filas("Colname") = Lector("Colname")
                Filas("PosCol") = Lector("PosCol")
                Filas("DESC_key") = Lector("DESC_key")
                Dt.Rows.Add(Filas)
            End While
            Lector.Close()
            RaiseEvent estado_conversion("Información Columnas de Indices Recuperada")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al recuperar información de columnas de indices*************************************")
            Escribir_log(Rutas.Logs, "Error recuperando columnas de indices " & ex.Message)
            Return Nothing
        Finally
            Sqlconexion.Close()
        End Try

        Return Dt

    End Function

    ''' <summary>
    ''' Turns column rows into the column-definition fragments used in CREATE TABLE, ALTER TABLE ADD
    ''' and ALTER COLUMN. colnueva selects the handling of defaults: new columns get an inline
    ''' DEFAULT, while existing columns have their defaults collected into defaultxanyadir for
    ''' crear_restricciones_DF. tnueva tells whether the whole table is new.
    ''' </summary>
    Private Function formatear_columnas(dtcolumnas As DataTable, dtDefault As DataTable, nombreT As String, colnueva As Boolean, tnueva As Boolean, Optional ByRef defaultxanyadir As DataTable = Nothing) As List(Of String)
        Dim Datos_col As New List(Of String)
        Dim Saltos As Integer
        Dim Salto As Integer

        Dim constraint_name As String
        Dim Restriccion As String
        Dim Registros() As DataRow
        Dim Fila As DataRow

        For Saltos = 0 To dtcolumnas.Rows.Count - 1
            Restriccion = ""
            constraint_name = ""
            ' For a new column the default goes inline, either the named constraint from the
            ' reference database or a fallback literal.
            If colnueva Then
                If Not tnueva Then
                    ' The fallback applies only when adding a column to an existing table. Such a
                    ' column is declared NOT NULL below, and existing rows need a value, so zero
                    ' is used, and a fixed date literal for datetime and datetime2.
                    Restriccion = "DEFAULT (0)"
                    If dtcolumnas.Rows(Saltos)("nombre_tipo").ToString = "datetime" Then Restriccion = "DEFAULT ('20000101')"
                    If dtcolumnas.Rows(Saltos)("nombre_tipo").ToString = "datetime2" Then Restriccion = "DEFAULT ('20000101')"
                End If

                ' Looks up the reference database's default for this table and column; the value
                ' is spliced into a DataTable filter expression, so quotes in names would break
                ' the filter.
                Registros = dtDefault.Select("nombreTabla='" & nombreT & "' AND nombreColumna='" & dtcolumnas.Rows(Saltos)("nombre_col").ToString & "'")

                For Salto = 0 To Registros.Length - 1
                    Fila = Registros(Salto)
                    ' A named default from the reference replaces the fallback. Example:
                    ' defaultName DF_T_Activo with definition ((1)) gives CONSTRAINT [DF_T_Activo]
                    ' DEFAULT ((1)) and clears the fallback.
                    constraint_name = String.Format("CONSTRAINT [{0}] DEFAULT {1}", Fila("defaultName"), Fila("Definicion"))
                    Restriccion = ""
                Next

            Else
                ' For existing columns an ALTER COLUMN cannot carry a constraint, so matching
                ' defaults are copied into defaultxanyadir and added afterwards by
                ' crear_restricciones_DF.
                If Not defaultxanyadir Is Nothing Then
                    Registros = dtDefault.Select("nombreTabla='" & nombreT & "' AND nombreColumna='" & dtcolumnas.Rows(Saltos)("nombre_col").ToString & "'")

                    For Salto = 0 To Registros.Length - 1
                        Fila = Registros(Salto)
                        defaultxanyadir.ImportRow(Fila)
                    Next
                End If

            End If
            ' Every branch below writes NOT NULL; the nulo value read from the catalog is not
            ' consulted here.
            With dtcolumnas.Rows(Saltos)
                Select Case .Item("nombre_tipo").ToString
                    Case "bigint"
                        ' Unused parts are left as empty interpolations, so fragments can end with
                        ' spaces; modificar_tablas trims the end of its statements.
                        Datos_col.Add($"[{.Item("nombre_col")}][bigint] NOT NULL {constraint_name} {Restriccion}")
                    Case "binary"
                        Datos_col.Add($"[{.Item("nombre_col")}][binary] ({.Item("longitud")}) NOT NULL {constraint_name} {Restriccion}")
                    Case "bit"
                        Datos_col.Add($"[{.Item("nombre_col")}][bit] NOT NULL {constraint_name} {Restriccion}")
                    Case "char"
                        Datos_col.Add($"[{.Item("nombre_col")}][char] ({.Item("longitud")}) NOT NULL {constraint_name} {Restriccion}")
                    Case "datetime"
                        Datos_col.Add($"[{.Item("nombre_col")}][datetime] NOT NULL {constraint_name} {Restriccion}")
                    Case "datetime2"
                        Datos_col.Add($"[{.Item("nombre_col")}][datetime2] NOT NULL {constraint_name} {Restriccion}")
                    Case "decimal"
                        Datos_col.Add($"[{.Item("nombre_col")}][decimal] ({.Item("precision")},{.Item("escala")}) NOT NULL {constraint_name} {Restriccion}")
                    Case "float"
                        Datos_col.Add($"[{.Item("nombre_col")}][float] NOT NULL {constraint_name} {Restriccion}")
                    Case "image"
                        Datos_col.Add($"[{.Item("nombre_col")}][image] NOT NULL {constraint_name} {Restriccion}")
                    Case "int"
                        Datos_col.Add($"[{.Item("nombre_col")}][int] NOT NULL {constraint_name} {Restriccion}")
                    Case "money"
                        Datos_col.Add($"[{.Item("nombre_col")}][money] NOT NULL {constraint_name} {Restriccion}")
                    Case "nchar"
                        ' sys.columns reports nchar and nvarchar lengths in bytes, two per
                        ' character. Example: longitud 100 gives 100 / 2 = 50, so the fragment
                        ' reads (50).
                        Datos_col.Add($"[{.Item("nombre_col")}][nchar] ({CInt(.Item("longitud")) / 2}) NOT NULL {constraint_name} {Restriccion}")
                    Case "ntext"
                        Datos_col.Add($"[{.Item("nombre_col")}][ntext] NOT NULL {constraint_name} {Restriccion}")
                    Case "numeric"
                        Datos_col.Add($"[{.Item("nombre_col")}][numeric] ({.Item("precision")},{.Item("escala")}) NOT NULL {constraint_name} {Restriccion}")
                    Case "nvarchar"
                        ' A byte length of -1 is how the catalog marks the MAX variants.
                        If .Item("longitud").ToString = "-1" Then
                            Datos_col.Add($"[{.Item("nombre_col")}][nvarchar](MAX) NOT NULL {constraint_name} {Restriccion}")
                        Else
                            Datos_col.Add($"[{.Item("nombre_col")}][nvarchar]({CInt(.Item("longitud")) / 2}) NOT NULL {constraint_name} {Restriccion}")
                        End If
                    Case "nvarchar(MAX)"
                        Datos_col.Add($"[{.Item("nombre_col")}][nvarchar(MAX)] NOT NULL {constraint_name} {Restriccion}")
                    Case "real"
                        Datos_col.Add($"[{.Item("nombre_col")}][real] NOT NULL {constraint_name} {Restriccion}")
                    Case "smalldatetime"
                        Datos_col.Add($"[{.Item("nombre_col")}][smalldatetime] NOT NULL {constraint_name} {Restriccion}")
                    Case "smallint"
                        Datos_col.Add($"[{.Item("nombre_col")}][smallint] NOT NULL {constraint_name} {Restriccion}")
                    Case "smallmoney"
                        Datos_col.Add($"[{.Item("nombre_col")}][smallmoney] NOT NULL {constraint_name} {Restriccion}")
                    Case "sql_variant"
                        Datos_col.Add($"[{.Item("nombre_col")}][sql_variant] NOT NULL {constraint_name} {Restriccion}")
                    Case "text"
                        Datos_col.Add($"[{.Item("nombre_col")}][text] NOT NULL {constraint_name} {Restriccion}")
                    Case "timestamp"
                        ' No fallback default is attached to timestamp, only a named constraint if
                        ' one was found.
                        Datos_col.Add($"[{.Item("nombre_col")}][timestamp] NOT NULL {constraint_name}")
                    Case "tinyint"
                        Datos_col.Add($"[{.Item("nombre_col")}][tinyint] NOT NULL {constraint_name} {Restriccion}")
                    Case "uniqueidentifier"
                        ' uniqueidentifier never carries a default, neither named nor fallback.
                        Datos_col.Add($"[{.Item("nombre_col")}][uniqueidentifier] NOT NULL")
                    Case "varbinary"
                        If .Item("longitud").ToString = "-1" Then
                            Datos_col.Add($"[{.Item("nombre_col")}] [varbinary](max) NOT NULL {constraint_name} {Restriccion}")
                        Else
                            Datos_col.Add($"[{.Item("nombre_col")}] [varbinary]({.Item("longitud")}) NOT NULL {constraint_name} {Restriccion}")
                        End If
                    Case "varbinary(MAX)"
                        Datos_col.Add($"[{.Item("nombre_col")}][varbinary](MAX) NOT NULL {constraint_name} {Restriccion}")
                    Case "varchar"
                        If .Item("longitud").ToString = "-1" Then
                            Datos_col.Add($"[{.Item("nombre_col")}][varchar](MAX) NOT NULL {constraint_name} {Restriccion}")
                        Else
                            Datos_col.Add($"[{.Item("nombre_col")}][varchar]({.Item("longitud")}) NOT NULL {constraint_name} {Restriccion}")
                        End If
                    Case "varchar(MAX)"
                        Datos_col.Add($"[{.Item("nombre_col")}][varchar](MAX) NOT NULL {constraint_name} {Restriccion}")
                    ' xml, and any type not listed, adds nothing, so such a column is left out of
                    ' the generated list.
                    Case "xml"
                End Select
            End With

        Next
        Return Datos_col
    End Function

    ''' <summary>
    ''' Orders views by dependency using sp_depends, appending each view to dtvistasord once none of
    ''' its view dependencies is still pending in dtvistasini. When some are pending, it recurses on
    ''' them first. It returns an empty string when done and an error text if anything throws.
    ''' </summary>
    Private Function obtener_ultima(dtvistas As DataTable, dtvistasord As DataTable, sqlconexion As SqlConnection, dtvistasini As DataTable) As String
        Dim dtDEPTEMP As New DataTable
        Dim dfila As DataRow
        Dim filas() As DataRow
        Dim defual As DataRow
        Dim defual2 As DataRow
        Dim nomVista As String
        Dim dvistas As DataTable = dtvistas.Clone
        dtDEPTEMP.Columns.Add("name")
        dtDEPTEMP.Columns.Add("type")
        dtDEPTEMP.TableName = "Dependecias de Vistas"
        Try
            For Each dfila In dtvistas.Select
                ' sp_depends is called with the view name as a parameter on the caller's open
                ' connection; its first two result columns are read as dependency name and type.
                nomVista = "EXEC sp_depends @objname = @nombreVista"
                Dim Command = New SqlCommand(nomVista, sqlconexion)
                Command.Parameters.AddWithValue("@nombreVista", dfila("name").ToString)
                Dim lector = Command.ExecuteReader
                While lector.Read
                    defual = dtDEPTEMP.NewRow
                    defual("name") = CStr(lector(0))
                    defual("type") = CStr(lector(1))
                    dtDEPTEMP.Rows.Add(defual)
                End While
                lector.Close()
                ' dtDEPTEMP and dvistas are not cleared between views, so dependencies found for
                ' earlier views are also seen in later iterations.
                For Each defual2 In dtDEPTEMP.Select("type='view'")
                    filas = dtvistasini.Select("name='" & defual2("name").ToString & "'")
                    If filas.Length > 0 Then
                        If dtvistasord.Select("name='" & filas(0)("name").ToString & "'").Length <= 0 Then
                            dvistas.ImportRow(filas(0))
                        End If

                    End If

                Next
                ' Three cases: no pending dependencies, so the view is appended and removed from
                ' the working list; already ordered, so it is only removed; otherwise the pending
                ' dependencies are ordered first through recursion.
                If dvistas.Rows.Count <= 0 AndAlso dtvistasord.Select("name='" & dfila("name").ToString & "'").Length <= 0 Then
                    dtvistasord.ImportRow(dfila)
                    dtvistasini.Rows.Remove(dfila)
                ElseIf dtvistasord.Select("name='" & dfila("name").ToString & "'").Length > 0 Then
                    dtvistasini.Rows.Remove(dfila)
                Else
                    ' The recursive call receives dvistas as its view list; its result string is
                    ' not inspected here.
                    obtener_ultima(dvistas, dtvistasord, sqlconexion, dtvistasini)
                End If
            Next
            Return ""
        Catch ex As Exception
            ' Any exception during ordering ends the whole call with this text.
            Return "Error Obteniendo Recursivada"
        End Try

    End Function

    ''' <summary>
    ''' Creates in the working database every table listed in dtNuevas, reading each definition from
    ''' the reference database. The first failing statement ends the loop, and tables created before
    ''' it stay in place.
    ''' </summary>
    Private Function crear_tablas(conexion As String, bd_nueva As String, bd_antigua As String, dtNuevas As DataTable, dtDefault As DataTable) As String
        Dim Sql As String
        Dim dtcolumnas As DataTable
        Dim Listadeval As List(Of String)
        Dim error_apertura As Boolean = False
        Dim datosc As String
        Dim Saltos As Integer
        Dim Salto As Integer
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)

        Try

            RaiseEvent estado_conversion("Creando Tablas Nuevas...")
            Sqlconexion.Open()
            ' The CREATE TABLE statements are not prefixed with a database name, so they land in
            ' the database selected here.
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            For Saltos = 0 To dtNuevas.Rows.Count - 1
                dtcolumnas = obtener_columnas(conexion, bd_nueva, dtNuevas.Rows(Saltos)("object_id").ToString)

                ' colnueva and tnueva are both True, so only named defaults from the reference are
                ' emitted; no fallback literals are added to a table that has no rows yet.
                Listadeval = formatear_columnas(dtcolumnas, dtDefault, dtNuevas.Rows(Saltos)("name").ToString, True, True)
                datosc = ""
                For Salto = 0 To Listadeval.Count - 1
                    datosc = datosc & Listadeval(Salto) & ","
                Next
                ' Fragments are joined with a trailing comma that is trimmed here. Example: two
                ' fragments give CREATE TABLE [T] ([Id][int] NOT NULL  ,[Nombre][nvarchar](50) NOT
                ' NULL  ).
                datosc = datosc.TrimEnd(",")
                Sql = String.Format("CREATE TABLE [{0}] ({1})", dtNuevas.Rows(Saltos)("name"), datosc)
                ' Rewrites any (-1) length left after a spaced varbinary type name into the max
                ' form that CREATE TABLE accepts.
                Sql = Sql.Replace("[varbinary] (-1)", "[varbinary] (max)")
                cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.ExecuteNonQuery()

            Next
        Catch ex As Exception
            error_apertura = True
            RaiseEvent estado_conversion(ex.Message)
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al crear Tablas Nuevas******************************************")
            Escribir_log(Rutas.Logs, "Error creando Tablas Nuevas")
            Return "Error al crear Tablas Nuevas"
        Else
            RaiseEvent estado_conversion("Tablas Nuevas Creadas Correctamente")
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Executes each stored view definition in the working database and retries the failures in
    ''' further passes, so a view that depends on another view is created once its dependency
    ''' exists.
    ''' </summary>
    Private Function crear_vistas(conexion As String, bd_antigua As String, dtVistas As DataTable) As String
        Dim Sql As String
        Dim dfila As DataRow
        Dim Fallo As Boolean
        Dim cont As Integer
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim dtVistasaux As DataTable
        ' The retry loop deletes rows as views succeed, so it works on a copy and the caller's
        ' table keeps every definition.
        dtVistasaux = dtVistas.Copy
        If Not dtVistasaux Is Nothing Then
            Try
                Sqlconexion.Open()
                RaiseEvent estado_conversion("Convirtiendo vistas...")
                Sql = String.Format("USE [{0}];", bd_antigua)
                Dim cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.ExecuteNonQuery()
                Dim pasa As Boolean
                ' Another pass runs only when this pass had a failure and at least one success.
                ' Example: rows [B, A] where B uses A: pass one fails B and creates A, pass two
                ' creates B, and the loop ends with Fallo False. A pass with no success ends the
                ' loop with Fallo still True.
                Do

                    Fallo = False
                    pasa = False
                    For Each dfila In dtVistasaux.Select
                        Try
                            Sql = dfila("definition").ToString
                            Dim Mytimeout = New SqlCommand(Sql, Sqlconexion)
                            Mytimeout.ExecuteNonQuery()
                            ' Select without arguments returns only current rows, so a deleted row
                            ' is skipped in later passes.
                            dfila.Delete()
                            pasa = True
                        Catch ex As Exception
                            Fallo = True

                        End Try
                    Next
                Loop While Fallo And pasa
            Catch ex As Exception
                Fallo = True
                RaiseEvent estado_conversion(ex.Message)
            Finally
                Sqlconexion.Close()
            End Try

            ' Reaching here with Fallo True means at least one view could not be created even
            ' after the retries.
            If Fallo Then
                RaiseEvent estado_conversion("Error al convertir Vistas*******************************")
                Escribir_log(Rutas.Logs, "Error convirtiendo vistas")
                Return "Error al convertir Vistas"
            Else
                RaiseEvent estado_conversion("Vistas convertidas correctamente")
                Return ""
            End If
        Else
            RaiseEvent estado_conversion("Error ordenando Vistas*******************************")
            Escribir_log(Rutas.Logs, "Error ordenando vistas")
            Return "Error al ordenar Vistas"
        End If

    End Function
    ''' <summary>
    ''' Adds primary-key and unique constraints from the reference database to the new tables and to
    ''' modified tables whose keys eliminar_restricciones dropped. Columns come from dtColpks or
    ''' dtColuns, matched by the reference object_id stored in each key row.
    ''' </summary>
    Private Function crear_restricciones_PK(conexion As String, bd_antigua As String, dtPks As DataTable, dtColpks As DataTable, dtNuevas As DataTable, dtMod As DataTable, dtColuns As DataTable) As String
        Dim Sql As String
        Dim dfilaPk As DataRow
        Dim dfilaColPk As DataRow
        Dim dfilanuevas As DataRow
        Dim dfilaColUn As DataRow
        Dim error_apertura As Boolean = False
        Dim Drows() As DataRow
        Dim Drows2() As DataRow
        Dim defaultschema As String
        Dim Cols As String
        Dim Columnas() As DataRow
        Dim Coluns() As DataRow
        Dim tablamod As DataRow
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Try
            Sqlconexion.Open()
            RaiseEvent estado_conversion("Creando Claves Primarias...")
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            For Each dfilanuevas In dtNuevas.Select
                Drows = dtPks.Select("Tname='" & dfilanuevas("name").ToString & "'")
                For Each dfilaPk In Drows
                    ' The flag column holds the text True or False, which VB converts to Boolean
                    ' for the If.
                    If dfilaPk("is_primary_key") Then
                        defaultschema = "PRIMARY KEY"
                        Cols = ""
                        ' The object_id here is the reference database's id for the table, the
                        ' same id obtener_columnas_PKs stored, so the lookup matches.
                        Columnas = dtColpks.Select("object_id='" & dfilaPk("object_id").ToString & "'")
                        For Each dfilaColPk In Columnas
                            If Cols.Length > 0 Then
                                Cols = Cols & ", [" & dfilaColPk("Colname").ToString() & "]"
                            Else
                                Cols = Cols & "[" & dfilaColPk("Colname").ToString() & "]"
                            End If
                        Next
                        ' Example: Tname Pedidos, name PK_Pedidos, type_desc CLUSTERED and columns
                        ' Id and Linea give ALTER TABLE [Pedidos] ADD CONSTRAINT [PK_Pedidos]
                        ' PRIMARY KEY CLUSTERED ([Id], [Linea]).
                        Sql = String.Format("ALTER TABLE [{0}] ADD CONSTRAINT [{1}] {2} {3} ({4})", dfilaPk("Tname"), dfilaPk("name"), defaultschema, dfilaPk("type_desc"), Cols)
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()
                    End If
                    If dfilaPk("is_unique_constraint") Then
                        defaultschema = "UNIQUE"
                        Cols = ""
                        ' Unique columns are filtered by table and constraint name together,
                        ' because one table can have several unique constraints.
                        Coluns = dtColuns.Select("object_id='" & dfilaPk("object_id").ToString & "' AND Cname='" & dfilaPk("name").ToString & "'")
                        For Each dfilaColUn In Coluns
                            If Cols.Length > 0 Then
                                Cols = Cols & ", [" & dfilaColUn("Colname").ToString() & "]"
                            Else
                                Cols = Cols & "[" & dfilaColUn("Colname").ToString() & "]"
                            End If
                        Next
                        Sql = String.Format("ALTER TABLE [{0}] ADD CONSTRAINT [{1}] {2} {3} ({4})", dfilaPk("Tname"), dfilaPk("name"), defaultschema, dfilaPk("type_desc"), Cols)
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()
                    End If
                Next
            Next
            ' Modified tables are covered only when eliminar_restricciones flagged their keys as
            ' dropped; the block repeats the logic used for new tables.
            For Each tablamod In dtMod.Select("PksEliminadas=True")

                Drows2 = dtPks.Select("Tname='" & tablamod("name").ToString & "'")
                For Each dfilaPk In Drows2
                    If dfilaPk("is_primary_key") Then
                        defaultschema = "PRIMARY KEY"
                        Cols = ""
                        Columnas = dtColpks.Select("object_id='" & dfilaPk("object_id").ToString & "'")
                        For Each dfilaColPk In Columnas
                            If Cols.Length > 0 Then
                                Cols = Cols & ", [" & dfilaColPk("Colname").ToString() & "]"
                            Else
                                Cols = Cols & "[" & dfilaColPk("Colname").ToString() & "]"
                            End If
                        Next
                        Sql = String.Format("ALTER TABLE [{0}] ADD CONSTRAINT [{1}] {2} {3} ({4})", dfilaPk("Tname"), dfilaPk("name"), defaultschema, dfilaPk("type_desc"), Cols)
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()
                    End If
                    If dfilaPk("is_unique_constraint") Then
                        defaultschema = "UNIQUE"
                        Cols = ""
                        Coluns = dtColuns.Select("object_id='" & dfilaPk("object_id").ToString & "' AND Cname='" & dfilaPk("name").ToString & "'")
                        For Each dfilaColUn In Coluns
                            If Cols.Length > 0 Then
                                Cols = Cols & ", [" & dfilaColUn("Colname").ToString() & "]"
                            Else
                                Cols = Cols & "[" & dfilaColUn("Colname").ToString() & "]"
                            End If
                        Next
                        Sql = String.Format("ALTER TABLE [{0}] ADD CONSTRAINT [{1}] {2} {3} ({4})", dfilaPk("Tname"), dfilaPk("name"), defaultschema, dfilaPk("type_desc"), Cols)
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()
                    End If
                Next
            Next
            RaiseEvent estado_conversion("Claves Primarias creadas correctamente")

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al Crear Claves Primarias *********************************************")
            Escribir_log(Rutas.Logs, "Error creando Claves Primarias")
            Return "Error al Crear Claves Primarias"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Adds foreign keys from the reference database to new tables and to modified tables whose
    ''' foreign keys were dropped. Each table in dsFks is one constraint, and its first row supplies
    ''' the child table, constraint name and referenced table.
    ''' </summary>
    Private Function crear_restricciones_FK(conexion As String, bd_antigua As String, dsFks As DataSet, dtNuevas As DataTable, dtMod As DataTable) As String
        Dim Sql As String
        Dim dfilanuevas As DataRow
        Dim i, j As Integer
        Dim Col1 As String
        Dim Col2 As String
        Dim tablamod As DataRow
        Dim error_apertura As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Try
            Sqlconexion.Open()
            RaiseEvent estado_conversion("Creando Claves Foraneas...")
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            For Each dfilanuevas In dtNuevas.Select
                For i = 0 To dsFks.Tables.Count - 1
                    ' Matches a constraint to a table by the child table name of its first row;
                    ' Rows(0) assumes every constraint table has at least one row, which
                    ' obtener_FKs guarantees because it creates a table only from an existing row.
                    If dsFks.Tables(i).Rows(0)("TableName").ToString = dfilanuevas("name").ToString Then
                        Col1 = ""
                        Col2 = ""
                        For j = 0 To dsFks.Tables(i).Rows.Count - 1
                            ' Column pairs are added in row order, which obtener_FKs sorted by the
                            ' child column's position, so child and referenced lists stay aligned
                            ' pair by pair.
                            Col1 = Col1 & "[" & dsFks.Tables(i).Rows(j)("ColumnName").ToString & "]" & " ,"
                            Col2 = Col2 & "[" & dsFks.Tables(i).Rows(j)("MasterColumnName").ToString & "]" & " ,"
                        Next
                        Col1 = Col1.TrimEnd(",")
                        Col2 = Col2.TrimEnd(",")
                        ' Example: columns IdCliente and IdEmpresa referencing Clientes(Id, Emp)
                        ' give FOREIGN KEY ([IdCliente] ,[IdEmpresa] ) REFERENCES [Clientes]([Id]
                        ' ,[Emp] ) after the trailing commas are trimmed.
                        Sql = String.Format("ALTER TABLE [{0}] ADD CONSTRAINT [{1}] FOREIGN KEY ({2}) REFERENCES [{3}]({4})", dsFks.Tables(i).Rows(0)("TableName"), dsFks.Tables(i).Rows(0)("ConstraintName"), Col1, dsFks.Tables(i).Rows(0)("MasterTableName"), Col2)
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()
                    End If
                Next
            Next
            ' Modified tables whose foreign keys were dropped are handled the same way as new
            ' tables.
            For Each tablamod In dtMod.Select("FksEliminadas=True")
                For i = 0 To dsFks.Tables.Count - 1
                    If dsFks.Tables(i).Rows(0)("TableName").ToString = tablamod("name").ToString Then
                        Col1 = ""
                        Col2 = ""
                        For j = 0 To dsFks.Tables(i).Rows.Count - 1
                            Col1 = Col1 & "[" & dsFks.Tables(i).Rows(j)("ColumnName").ToString & "]" & " ,"
                            Col2 = Col2 & "[" & dsFks.Tables(i).Rows(j)("MasterColumnName").ToString & "]" & " ,"
                        Next
                        Col1 = Col1.TrimEnd(",")
                        Col2 = Col2.TrimEnd(",")
                        Sql = String.Format("ALTER TABLE [{0}] ADD CONSTRAINT [{1}] FOREIGN KEY ({2}) REFERENCES [{3}]({4})", dsFks.Tables(i).Rows(0)("TableName"), dsFks.Tables(i).Rows(0)("ConstraintName"), Col1, dsFks.Tables(i).Rows(0)("MasterTableName"), Col2)
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()
                    End If
                Next
            Next
            RaiseEvent estado_conversion("Claves Foraneas creadas correctamente")

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al Crear Claves Foraneas ********************************")
            Escribir_log(Rutas.Logs, "Error creando Claves Foraneas")
            Return "Error al Crear Claves Foraneas"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Adds the collected default constraints on the connection passed in, which modificar_tablas
    ''' has already switched to the working database with USE.
    ''' </summary>
    Private Function crear_restricciones_DF(sqlconexion As SqlConnection, defaultxanyadir As DataTable) As String
        Dim dfila As DataRow
        Dim Sql As String
        Dim Fallo As Boolean = False
        Try
            RaiseEvent estado_conversion("Creando restricciones DF...")
            For Each dfila In defaultxanyadir.Select
                ' The row is read with Defaultname while the column is called defaultName; DataRow
                ' lookup by name falls back to a case-insensitive match.
                Sql = $" ALTER TABLE [{dfila("nombreTabla")}] ADD CONSTRAINT [{dfila("Defaultname")}] DEFAULT {dfila("Definicion")} FOR [{dfila("nombreColumna")}]"
                Dim Mytimeout = New SqlCommand(Sql, sqlconexion)
                Mytimeout.CommandTimeout = 600
                Mytimeout.ExecuteNonQuery()
            Next
            RaiseEvent estado_conversion("Restricciones DF creadas correctamente")

        Catch ex As Exception
            Fallo = True
            RaiseEvent estado_conversion(ex.Message)
        End Try

        If Fallo Then
            RaiseEvent estado_conversion("Error al crear restricciones DF *******************************")
            Escribir_log(Rutas.Logs, "Error creando Restricciones DF")
            Return "Error al crear restricciones DF"
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Creates each IX index listed in dtIXs in the given database, reading its columns and
    ''' directions from dtColIXs.
    ''' </summary>
    Private Function crear_indices_IX(conexion As String, bd As String, dtIXs As DataTable, dtColIXs As DataTable) As String
        Dim Sql As String
        Dim dfila As DataRow
        Dim error_apertura As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim Cols As String
        Dim Columnas() As DataRow
        Dim filacol As DataRow
        Dim Lista As New List(Of String)
        Dim ascdesc As String
        Try
            Sqlconexion.Open()
            RaiseEvent estado_conversion("Creando Indices...")
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            For Each dfila In dtIXs.Select
                Cols = ""
                ' Columns are matched by index name alone and sorted by PosCol, so an index name
                ' is expected to be unique across tables.
                Columnas = dtColIXs.Select("IXname='" & CStr(dfila("IXname")) & "'", "PosCol")
                For Each filacol In Columnas
                    If filacol("DESC_key") Then ascdesc = " DESC " Else ascdesc = " ASC "
                    If Cols.Length > 0 Then
                        Cols = Cols & ", [" & filacol("Colname").ToString() & "]" & ascdesc
                    Else
                        Cols = Cols & "[" & filacol("Colname").ToString() & "]" & ascdesc
                    End If
                Next
                ' is_unique is a typed Boolean column, so If picks UNIQUE or an empty word
                ' directly. Example: IX_Pedidos_Fecha, unique, on Pedidos with Fecha descending
                ' gives CREATE UNIQUE INDEX [IX_Pedidos_Fecha] ON [Pedidos] ([Fecha] DESC ).
                Sql = String.Format("CREATE {0} INDEX [{1}] ON [{2}] ({3})", If(dfila("is_unique"), "UNIQUE", ""), dfila("IXname"), dfila("Tname"), Cols)
                cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.CommandTimeout = 600
                cmd.ExecuteNonQuery()
            Next
            RaiseEvent estado_conversion("Indices creados correctamente")

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al Crear Indices *********************************************")
            Escribir_log(Rutas.Logs, "Error creando Indices")
            Return "Error al Crear Indices"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Brings each modified table of the working database in line with the reference. For each
    ''' table it drops keys and defaults, adds new columns, alters changed columns, drops removed
    ''' columns, and then re-adds the defaults of the altered columns. dtMod flags are updated along
    ''' the way and later decide which keys crear_restricciones_PK and crear_restricciones_FK
    ''' re-create.
    ''' </summary>
    Public Function modificar_tablas(conexion As String, bd_nueva As String, bd_antigua As String, dtMod As DataTable, dtDefaultnueva As DataTable, dtpks As DataTable, dtfks As DataTable, dtDefaultantigua As DataTable) As String
        Dim Sql As String
        Dim ListaAdd As List(Of String)
        Dim ListaAlt As List(Of String)
        Dim Saltos As Integer
        Dim Saltos2 As Integer
        Dim eliminadas As String
        Dim nuevas As String
        Dim elimcols As DataRow
        Dim cambcols As DataRow
        Dim nuevcols As DataRow
        Dim error_apertura As Boolean = False
        Dim datospks As String
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)

        Dim tnuevas As DataTable
        Dim tmodificadas As DataTable
        Dim teliminadas As DataTable
        Dim datosdefault As String
        Dim dtdefaultxanyadir As DataTable = dtDefaultnueva.Clone

        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            'Recorremos las Tablas que han sido Modificadas
            RaiseEvent estado_conversion("Modificando Tablas...")
            For Saltos = 0 To dtMod.Rows.Count - 1
                ' Keys must go first because SQL Server refuses ALTER COLUMN or DROP COLUMN on a
                ' column a constraint uses. eliminar=False keeps a key whose referencing tables
                ' are not all in dtMod.
                datospks = eliminar_restricciones(conexion, bd_antigua, dtpks, dtfks, dtMod.Rows(Saltos)("name").ToString, dtMod, False)
                datosdefault = eliminar_restricciones_DF(conexion, bd_antigua, dtDefaultantigua, dtMod.Rows(Saltos)("name").ToString)
                ' Either helper returning text aborts the whole method through the Catch below;
                ' tables already altered stay altered.
                If datospks.Length > 0 OrElse datosdefault.Length > 0 Then Throw New Exception("Error al Eliminar Restricciones: " & datospks & datosdefault)
                eliminadas = ""
                Dim objetoid As String
                Dim objetoidantigua As String
                objetoid = dtMod.Rows(Saltos)("object_id").ToString
                objetoidantigua = dtMod.Rows(Saltos)("object_id_antigua").ToString

                'Recuperamos datos de las columnas nuevas
                tnuevas = obtener_columnas_nuevas(conexion, bd_nueva, bd_antigua, objetoid, objetoidantigua)
                'Recuperamos datos de las columnas modificadas
                tmodificadas = obtener_columnas_modificadas(conexion, bd_nueva, bd_antigua, objetoid, objetoidantigua)
                'Recuperamos datos de las columnas eliminadas
                teliminadas = obtener_columnas_eliminadas(conexion, bd_nueva, bd_antigua, objetoid, objetoidantigua)
                ' Column data is merged from tmodificadas into tnuevas. Example: new column Activo
                ' appears in both lists, so its type, length, precision, scale and nullability are
                ' copied from the modificadas row, and that row is deleted so Activo is added once
                ' and not also altered.
                For Each cambcols In tnuevas.Select()
                    For Each nuevcols In tmodificadas.Select()
                        If nuevcols("nombre_col").ToString = cambcols("nombre_col").ToString Then
                            cambcols("nombre_tipo") = nuevcols("nombre_tipo")
                            cambcols("longitud") = nuevcols("longitud")
                            cambcols("precision") = nuevcols("precision")
                            cambcols("escala") = nuevcols("escala")
                            cambcols("nulo") = nuevcols("nulo")
                            nuevcols.Delete()
                        End If
                    Next
                Next

                'Tablas modificadas que tienen columnas nuevas
                If tnuevas.Rows.Count > 0 Then
                    nuevas = ""
                    ' colnueva True with tnueva False gives new columns an inline named default or
                    ' the fallback literal, so NOT NULL columns can be added to a table that
                    ' already has rows.
                    ListaAdd = formatear_columnas(tnuevas, dtDefaultnueva, dtMod.Rows(Saltos)("name").ToString, True, False, dtdefaultxanyadir)
                    For Saltos2 = 0 To ListaAdd.Count - 1
                        nuevas = nuevas & ListaAdd(Saltos2) & ","
                    Next
                    nuevas = nuevas.TrimEnd(",")
                    ' All new columns are added in one statement; the trailing spaces left by
                    ' empty interpolations are trimmed on the next line.
                    Sql = String.Format("ALTER TABLE [{0}] ADD {1}", dtMod.Rows(Saltos)("name"), nuevas)
                    Sql = Sql.TrimEnd()
                    cmd = New SqlCommand(Sql, Sqlconexion)
                    cmd.CommandTimeout = 600
                    cmd.ExecuteNonQuery()
                End If

                'Tablas modificadas que tienen columnas modificadas
                If tmodificadas.Rows.Count > 0 Then
                    ' Passing dtdefaultxanyadir makes formatear_columnas collect the reference
                    ' defaults of these columns for re-adding after the ALTERs.
                    ListaAlt = formatear_columnas(tmodificadas, dtDefaultnueva, dtMod.Rows(Saltos)("name").ToString, False, False, dtdefaultxanyadir)
                    For Saltos2 = 0 To ListaAlt.Count - 1

                        ' One ALTER COLUMN per modified column, because SQL Server accepts only
                        ' one column per ALTER COLUMN.
                        Sql = String.Format("ALTER TABLE [{0}] ALTER COLUMN {1}", dtMod.Rows(Saltos)("name"), ListaAlt(Saltos2))
                        Sql = Sql.TrimEnd()
                        cmd = New SqlCommand(Sql, Sqlconexion)
                        cmd.CommandTimeout = 600
                        cmd.ExecuteNonQuery()

                    Next
                End If

                'Tablas modificadas que tienen columnas eliminadas
                If teliminadas.Rows.Count > 0 Then
                    ' Removed columns are joined into one comma list without brackets for a single
                    ' DROP COLUMN statement.
                    For Each elimcols In teliminadas.Select()
                        If eliminadas.Length = 0 Then
                            eliminadas = eliminadas & elimcols("nombre_col").ToString()
                        Else
                            eliminadas = eliminadas & "," & elimcols("nombre_col").ToString()
                        End If
                    Next
                    'Construimos Sentencia para borrar las columnas eliminadas
                    Sql = String.Format("ALTER TABLE [{0}] DROP COLUMN {1}", dtMod.Rows(Saltos)("name"), eliminadas)
                    cmd = New SqlCommand(Sql, Sqlconexion)
                    cmd.CommandTimeout = 600
                    cmd.ExecuteNonQuery()
                End If
                ' Re-adds only the defaults gathered for altered columns; defaults on columns that
                ' are neither new nor modified are dropped above and not re-created in this
                ' method. The returned text is not inspected here.
                crear_restricciones_DF(Sqlconexion, dtdefaultxanyadir)
                ' Cleared per table so the next table does not re-add this table's defaults.
                dtdefaultxanyadir.Clear()

            Next
        Catch ex As Exception
            error_apertura = True
            RaiseEvent estado_conversion(ex.Message)
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al Modificar Tablas********************************************")
            Escribir_log(Rutas.Logs, "Error modificando Tablas")
            Return "Error al Modificar Tablas"
        Else
            RaiseEvent estado_conversion("Tablas Modificadas Correctamente")
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Drops from the working database the views removed in the reference and the views whose
    ''' definition changed; crear_vistas rebuilds the changed ones at the end of the conversion.
    ''' </summary>
    Public Function eliminar_vistas(conexion As String, bd_nueva As String, bd_antigua As String, DtVistasElm As DataTable, DtVistas As DataTable, dtVistasNuevas As DataTable) As String
        Dim Sql As String
        Dim dfila As DataRow
        Dim Fallo As Boolean = False
        Dim error_apertura As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)

        ' Views that are new in the reference also appear in the changed list but do not exist in
        ' the working database yet, so they are deleted from it before the drops; the caller's
        ' DtVistasOrd is the table being edited.
        For Each dfila In dtVistasNuevas.Select
            Dim af As DataRow() = DtVistas.Select("name='" & dfila("name").ToString & "'")
            For Each dfila2 As DataRow In af
                dfila2.Delete()
            Next
        Next
        Try
            Sqlconexion.Open()
            RaiseEvent estado_conversion("Eliminando vistas...")
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' Dropping one view per statement means a view that another view still depends on can
            ' be refused by the server, which sends the whole step to the error branch.
            For Each dfila In DtVistasElm.Select

                Sql = String.Format("DROP VIEW [{0}]", dfila("name").ToString)
                cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.ExecuteNonQuery()
            Next
            For Each dfila In DtVistas.Select

                Sql = String.Format("DROP VIEW [{0}]", dfila("name").ToString)
                cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.ExecuteNonQuery()
            Next
            RaiseEvent estado_conversion("Vistas Eliminadas correctamente")

        Catch ex As Exception
            RaiseEvent estado_conversion("Error al Eliminar Vistas**************************************************")
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error Eliminando Vistas*******************************************************************")
            Escribir_log(Rutas.Logs, "Error eliminando Vistas")
            Return "Error Eliminando Vistas"
        Else
            RaiseEvent estado_conversion("Vistas Eliminadas Correctamente")
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Drops the primary-key, unique and foreign-key constraints involving one table, recording
    ''' what it dropped. It marks dtFKs rows as Eliminada and sets PksEliminadas and FksEliminadas
    ''' in dtmod, so later calls and the crear_* functions know which keys are gone. eliminar is
    ''' True when the table itself is about to be dropped.
    ''' </summary>
    Public Function eliminar_restricciones(conexion As String, bd_antigua As String, dtPks As DataTable, dtFKs As DataTable, nombreT As String, ByRef dtmod As DataTable, eliminar As Boolean) As String
        Dim Sql As String
        Dim error_apertura As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim i As Integer
        Dim Borrar As Boolean
        Dim list_drop_names As New List(Of String)
        Dim namesfk_all As New List(Of String)
        Dim dfilaFk As DataRow
        Dim dfilaPk As DataRow
        RaiseEvent estado_conversion("Eliminando Restricciones de Clave Primaria")
        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            'Eliminamos PKs
            For Each dfilaPk In dtPks.Select("Tname='" & nombreT & "'")
                Borrar = True
                ' In modification mode a key is kept when any table that references it through a
                ' foreign key is not in dtmod. Example: PK_Clientes referenced from Pedidos is
                ' dropped only if Pedidos is also being modified.
                If Not eliminar Then
                    For Each dfilaFk In dtFKs.Select("MasterTableName='" & dfilaPk("Tname").ToString & "'")
                        If dtmod.Select("name='" & dfilaFk("TableName").ToString & "'").Length <= 0 Then
                            Borrar = False
                        End If
                    Next
                End If
                If Borrar Then
                    'Eliminamos FKs de las tablas referenciadas
                    For Each dfilaFk In dtFKs.Select("MasterTableName='" & dfilaPk("Tname").ToString & "' AND Eliminada=False")
                        ' list_drop_names prevents dropping the same constraint twice within this
                        ' call when several key rows of the table find the same referencing
                        ' foreign key.
                        If Not list_drop_names.Contains(dfilaFk("ConstraintName").ToString) Then
                            Sql = String.Format("ALTER TABLE [{0}] DROP CONSTRAINT [{1}]", dfilaFk("TableName"), dfilaFk("ConstraintName"))
                            cmd = New SqlCommand(Sql, Sqlconexion)
                            cmd.CommandTimeout = 600
                            cmd.ExecuteNonQuery()
                            Dim tabs() As DataRow = dtmod.Select("name='" & dfilaFk("TableName").ToString & "'")
                            For i = 0 To tabs.Length - 1
                                tabs(i)("FksEliminadas") = True
                            Next

                            list_drop_names.Add(dfilaFk("ConstraintName").ToString)
                        End If
                    Next
                    ' A multi-column foreign key has one row per column, so every row of each
                    ' dropped constraint is marked, keeping later calls from trying to drop it
                    ' again.
                    For i = 0 To list_drop_names.Count - 1
                        Dim tabfks() As DataRow = dtFKs.Select("ConstraintName='" & list_drop_names(i) & "'")
                        For Each fila In tabfks
                            fila("Eliminada") = True
                        Next

                    Next
                    ' The key is dropped only after every referencing foreign key, since SQL
                    ' Server refuses to drop a key that a foreign key still uses.
                    Sql = String.Format("ALTER TABLE [{0}] DROP CONSTRAINT [{1}]", dfilaPk("Tname"), dfilaPk("name"))
                    cmd = New SqlCommand(Sql, Sqlconexion)
                    cmd.CommandTimeout = 600
                    cmd.ExecuteNonQuery()
                    Dim tabs2() As DataRow = dtmod.Select("name='" & dfilaPk("Tname").ToString & "'")
                    For i = 0 To tabs2.Length - 1
                        tabs2(i)("PksEliminadas") = True
                    Next
                End If
            Next

            'Eliminamos FKs de la tabla origen
            For Each dfilaFk In dtFKs.Select("TableName='" & nombreT & "' AND Eliminada=False")
                ' Foreign keys owned by the table itself are dropped after its keys, skipping any
                ' already marked Eliminada by an earlier call.
                If Not namesfk_all.Contains(dfilaFk("ConstraintName").ToString) Then
                    Sql = String.Format("ALTER TABLE [{0}] DROP CONSTRAINT [{1}]", dfilaFk("TableName"), dfilaFk("ConstraintName"))
                    cmd = New SqlCommand(Sql, Sqlconexion)
                    cmd.CommandTimeout = 600
                    cmd.ExecuteNonQuery()
                    Dim tabs3() As DataRow = dtmod.Select("name='" & dfilaFk("TableName").ToString & "'")
                    For i = 0 To tabs3.Length - 1
                        tabs3(i)("FksEliminadas") = True
                    Next

                    namesfk_all.Add(dfilaFk("ConstraintName").ToString)
                End If
            Next
            ' Marks every row of the constraints dropped in this second loop, the same way as for
            ' referencing keys above.
            For i = 0 To namesfk_all.Count - 1
                Dim filas() As DataRow = dtFKs.Select("ConstraintName='" & namesfk_all(i) & "'")
                For Each fila In filas
                    fila("Eliminada") = True
                Next

            Next

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True

        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error eliminando Restricciones de Clave Primaria***************************************************")
            Escribir_log(Rutas.Logs, "Error eliminando restricciones de Clave Primaria")
            Return "Error eliminando Restricciones de Clave Primaria"
        Else
            RaiseEvent estado_conversion("Restricciones de Clave Primaria Eliminadas Correctamente")
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Drops every default constraint of one table in the working database, using the working
    ''' database's own default list; modificar_tablas calls it before altering columns.
    ''' </summary>
    Private Function eliminar_restricciones_DF(conexion As String, bd_antigua As String, dtDefault As DataTable, nombreT As String) As String
        Dim Sql As String
        Dim dfilaDef As DataRow
        Dim Fallo As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        RaiseEvent estado_conversion("Eliminando Restricciones de DF...")
        Try
            Sqlconexion.Open()

            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            ' Table name filter uses text splicing, so it matches the stored table name exactly.
            For Each dfilaDef In dtDefault.Select("nombreTabla='" & nombreT & "'")
                Sql = String.Format("ALTER TABLE [{0}] DROP CONSTRAINT [{1}]", dfilaDef("nombreTabla"), dfilaDef("defaultName"))
                cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.CommandTimeout = 600
                cmd.ExecuteNonQuery()
            Next

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            Fallo = True
        Finally
            Sqlconexion.Close()
        End Try
        If Fallo Then
            RaiseEvent estado_conversion("Error eliminando Restricciones DF***********************************************************")
            Escribir_log(Rutas.Logs, "Error eliminando Restricciones DF")
            Return "Error eliminando Restricciones DF"
        Else
            RaiseEvent estado_conversion("Restricciones DF Eliminadas Correctamente")
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Drops each IX index listed in dtIXs from the given database; Convertir_TODO passes the
    ''' indexes of the working database's changed tables.
    ''' </summary>
    Private Function eliminar_indices_IX(conexion As String, bd As String, dtIXs As DataTable) As String
        Dim Sql As String
        Dim dfila As DataRow
        Dim error_apertura As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)

        Try
            Sqlconexion.Open()
            RaiseEvent estado_conversion("Borrando Indices...")
            Sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            For Each dfila In dtIXs.Select
                ' DROP INDEX takes both index and table names because index names are only unique
                ' per table.
                Sql = String.Format("DROP INDEX [{0}] ON [{1}]", dfila("IXname"), dfila("Tname"))
                cmd = New SqlCommand(Sql, Sqlconexion)
                cmd.CommandTimeout = 600
                cmd.ExecuteNonQuery()
            Next
            RaiseEvent estado_conversion("Indices borrados correctamente")

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error al borrar Indices *********************************************")
            Escribir_log(Rutas.Logs, "Error borrando Indices")
            Return "Error al borrar Indices"
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Drops each table that no longer exists in the reference, removing its keys and the foreign
    ''' keys that point at it first. A failure for one table is recorded and the loop goes on to the
    ''' next.
    ''' </summary>
    Public Function eliminar_tablas(conexion As String, bd_antigua As String, dtElm As DataTable, dtpks As DataTable, dtfks As DataTable, dtMod As DataTable) As String
        Dim Sql As String
        Dim error_apertura As Boolean = False
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Dim datosfks As String
        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            RaiseEvent estado_conversion("Eliminando Tablas...")
            For Saltos = 0 To dtElm.Rows.Count - 1
                ' eliminar=True drops every key of the table unconditionally; the shared dtfks
                ' marks keep later tables from dropping the same foreign keys again.
                datosfks = eliminar_restricciones(conexion, bd_antigua, dtpks, dtfks, dtElm.Rows(Saltos)("name").ToString, dtMod, True)
                If datosfks.Length = 0 Then
                    Sql = String.Format("DROP TABLE [{0}]", dtElm.Rows(Saltos)("name"))
                    cmd = New SqlCommand(Sql, Sqlconexion)
                    cmd.CommandTimeout = 600
                    cmd.ExecuteNonQuery()
                Else
                    ' The table is kept when its constraints could not be removed, and the whole
                    ' step reports failure at the end.
                    error_apertura = True
                End If
            Next

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error Eliminando Tablas***********************************************************")
            Escribir_log(Rutas.Logs, "Error eliminando Tablas")
            Return "Error Eliminando Tablas"
        Else
            RaiseEvent estado_conversion("Tablas Eliminadas Correctamente")
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Drops, per modified table, the columns that exist only in the working database, in one DROP
    ''' COLUMN statement per table; constraints are not removed first here.
    ''' </summary>
    Public Function eliminar_columnas(conexion As String, bd_nueva As String, bd_antigua As String, dtMod As DataTable) As String
        Dim Sql As String
        Dim error_apertura As Boolean = False
        Dim eliminadas As String
        Dim elimcols As DataRow
        Dim elimcols2 As DataTable
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)
        Try
            Sqlconexion.Open()
            Sql = String.Format("USE [{0}];", bd_antigua)
            Dim cmd = New SqlCommand(Sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            RaiseEvent estado_conversion("Eliminando Columnas...")
            For Saltos = 0 To dtMod.Rows.Count - 1
                eliminadas = ""
                ' Each call opens its own connection to read the column difference, while the DROP
                ' statements run on this method's connection.
                elimcols2 = obtener_columnas_eliminadas(conexion, bd_nueva, bd_antigua, dtMod.Rows(Saltos)("object_id").ToString, dtMod.Rows(Saltos)("object_id_antigua").ToString)
                'Comprobamos si hay columnas eliminadas
                If elimcols2.Rows.Count > 0 Then
                    For Each elimcols In elimcols2.Select()
                        If eliminadas.Length = 0 Then
                            eliminadas = eliminadas & elimcols("nombre_col").ToString()
                        Else
                            eliminadas = eliminadas & "," & elimcols("nombre_col").ToString()
                        End If
                    Next
                    'Construimos Sentencia para borrar las columnas eliminadas
                    Sql = String.Format("ALTER TABLE [{0}] DROP COLUMN {1}", dtMod.Rows(Saltos)("name"), eliminadas)
                    cmd = New SqlCommand(Sql, Sqlconexion)
                    cmd.CommandTimeout = 600
                    cmd.ExecuteNonQuery()
                End If
            Next

        Catch ex As Exception
            RaiseEvent estado_conversion(ex.Message)
            error_apertura = True
        Finally
            Sqlconexion.Close()
        End Try

        If error_apertura Then
            RaiseEvent estado_conversion("Error Eliminando Columnas**************************************************")
            Escribir_log(Rutas.Logs, "Error eliminando Columnas")
            Return "Error Eliminando Columnas"
        Else
            RaiseEvent estado_conversion("Columnas Eliminadas Correctamente")
            Return ""
        End If
    End Function

    ''' <summary>
    ''' The caller's ruta variable is first set to Rutas.Temp and then passed to CopiarBD; both
    ''' Convertir_* drivers later use that same variable as the backup file to restore and to move.
    ''' </summary>
    Private Function copia_seguridad(conexion As String, bd_antigua As String, ByRef ruta As String, Optional nombre As String = "") As String
        ruta = Rutas.Temp

        ' The trailing 0 is passed unchanged to the helper.
        Return copias.CopiarBD(bd_antigua, conexion, ruta, nombre, 0)
    End Function
    ''' <summary>
    ''' Forwards the helper's progress lines so callers subscribe to a single event.
    ''' </summary>
    Private Sub copias_Estado_Copia(estado As String) Handles copias.Estado_Copia
        RaiseEvent estado_conversion(estado)
    End Sub
    ''' <summary>
    ''' Converts bd_antigua to the structure of bd_nueva. It backs up bd_antigua, restores it under
    ''' a timestamped name, applies every change to that copy, drops bd_nueva, and then replaces or
    ''' renames the original so the copy ends up under the active connection's database name. Any
    ''' failed step after the reads drops both the copy and bd_nueva, and returns the step's text.
    ''' </summary>
    Public Function Convertir_TODO(conexion As String, bd_nueva As String, bd_antigua As String, Optional ByVal EliminarAntiguos As Boolean = True) As String
        Dim Sql As String
        Dim DtVistas As DataTable
        Dim DtVistasOrd As DataTable
        Dim dataVistasEliminadas As DataTable
        Dim DtVistasNuevas As DataTable
        Dim DtTablasNuevas As DataTable
        Dim DtTablasMod As DataTable
        Dim DtTablasElim As DataTable
        Dim DtPks As DataTable
        Dim DtPksOrigen As DataTable
        Dim DtFks As DataSet
        Dim DtRestriccionesDefault As DataTable
        Dim DtRestriccionesDefaultOrigen As DataTable
        Dim DtCoPrim As DataTable
        Dim DtCoUnic As DataTable
        Dim Respuesta As String = ""
        Dim mensaje As String = ""
        Dim Dt_FKsModificadas As DataTable = Nothing
        Dim Dt_FKsModificadas_orig As DataTable = Nothing
        Dim DtVistaeslabonColumnasOK As DataTable = Nothing

        Dim dotcopia As String = "-"
        Dim fchact As Date = Now
        Dim tempbd As String
        Dim bdDestino As String
        Dim rutacopia As String = ""
        Dim sufbd As String

        ' Example: for bd_antigua Ventas the copy is named Ventas-yyyyMMdd-HHmmss, filled in with
        ' the current moment's digits.
        sufbd = dotcopia & fchact.ToString("yyyyMMdd-HHmmss")
        RaiseEvent estado_conversion("------------------Realizando Copia de Seguridad------------")
        ' Any non-empty text from the backup stops the run before anything is changed.
        If Not copia_seguridad(conexion, bd_antigua, rutacopia, bd_antigua & sufbd).Length = 0 Then
            RaiseEvent estado_conversion("-----------------Error realizando copia de Seguridad----------------")
            Escribir_log(Rutas.Logs, "Error realizando Copia de Seguridad")
            Return "Error Realizando Copia de Seguridad"
        End If
        RaiseEvent estado_conversion("------------------Creando Base de Datos Temporal------------")
        ' The copy is restored from the backup just written, under the suffixed name.
        If Not copias.RestaurarBD(rutacopia, Rutas.DatosClientes(-1, ""), conexion, bd_antigua & sufbd, 0).Length = 0 Then
            RaiseEvent estado_conversion("------------------Error Creando Base de Datos Temporal------------")
            Return "Error Creando Base de Datos Temporal"
        End If
        ' From here on bd_antigua names the restored copy, and tempbd keeps the original name for
        ' the final drop or rename.
        tempbd = bd_antigua
        bd_antigua = bd_antigua & sufbd
        RaiseEvent estado_conversion("------------------Recuperando Información de las Bases de Datos------------")
        ' The returns during the information phase leave the restored copy in place; the cleanup
        ' drops happen only in the change phase.
        If obtener_tablas_todas(conexion, bd_nueva, bd_antigua) Is Nothing Then Return "Error recuperando Información Tablas"
        DtVistas = obtener_vistas(conexion, bd_nueva, bd_antigua)
        If DtVistas Is Nothing Then Return "Error recuperando Información Vistas"
        ' DtVistasOrd is edited by eliminar_vistas, while DtVistas keeps every definition for
        ' crear_vistas at the end.
        DtVistasOrd = DtVistas.Copy
        dataVistasEliminadas = obtener_vistas_eliminadas(conexion, bd_nueva, bd_antigua)
        If dataVistasEliminadas Is Nothing Then Return "Error recuperando Información Vistas Eliminadas"
        DtVistasNuevas = obtener_vistas_nuevas(conexion, bd_nueva, bd_antigua)
        If DtVistasNuevas Is Nothing Then Return "Error recuperando Información Vistas Nuevas"
        DtTablasNuevas = obtener_tablas_nuevas(conexion, bd_nueva, bd_antigua)
        If DtTablasNuevas Is Nothing Then Return "Error recuperando Información Tablas Nuevas"
        DtTablasMod = obtener_tablas_modificadas(conexion, bd_nueva, bd_antigua, DtTablasNuevas)
        If DtTablasMod Is Nothing Then Return "Error recuperando Información Tablas Modificadas"
        DtTablasElim = obtener_tablas_eliminadas(conexion, bd_nueva, bd_antigua)
        If DtTablasElim Is Nothing Then Return "Error recuperando Información Tablas Eliminadas"
        ' Both directions are needed: DtPks holds the keys to create, and DtPksOrigen holds the
        ' working side's keys that eliminar_restricciones may drop.
        DtPks = obtener_PKs(conexion, bd_nueva, bd_antigua)
        If DtPks Is Nothing Then Return "Error recuperando Información Primary Keys"
        DtPksOrigen = obtener_PKs(conexion, bd_antigua, bd_nueva)
        If DtPksOrigen Is Nothing Then Return "Error recuperando Información Primary Keys"
        DtCoPrim = obtener_columnas_PKs(conexion, bd_nueva)
        If DtCoPrim Is Nothing Then Return "Error recuperando Información Columnas Primary Keys"
        DtCoUnic = obtener_columnas_UN(conexion, bd_nueva)
        If DtCoUnic Is Nothing Then Return "Error recuperando Información"
        ' The reference call keeps the grouped DataSet for crear_restricciones_FK; the
        ' working-side call only fills Dt_FKsModificadas_orig through ByRef for
        ' eliminar_restricciones.
        DtFks = obtener_FKs(conexion, bd_nueva, Dt_FKsModificadas)
        If DtFks Is Nothing Then Return "Error recuperando Información Foreign Keys"
        If obtener_FKs(conexion, bd_antigua, Dt_FKsModificadas_orig) Is Nothing Then Return "Error recuperando Información Foreign Keys"
        DtRestriccionesDefault = obtener_defaulConst(conexion, bd_nueva)
        If DtRestriccionesDefault Is Nothing Then Return "Error recuperando Información Claves Default"
        DtRestriccionesDefaultOrigen = obtener_defaulConst(conexion, bd_antigua)
        If DtRestriccionesDefaultOrigen Is Nothing Then Return "Error recuperando Información Claves Default"
        Dim DtIXs As DataTable
        ' DtIXs lists indexes to create and DtIxsOr indexes to drop; DtColIXs provides the
        ' reference columns for the creation.
        DtIXs = obtener_indices_IX(conexion, bd_nueva, bd_antigua)
        If DtIXs Is Nothing Then Return "Error recuperando Información Indices nuevos"
        Dim DtIxsOr As DataTable
        DtIxsOr = obtener_indices_IX(conexion, bd_antigua, bd_nueva)
        If DtIxsOr Is Nothing Then Return "Error recuperando Información Indices antiguos"
        Dim DtColIXs As DataTable
        DtColIXs = obtener_columnas_IX(conexion, bd_nueva)
        If DtColIXs Is Nothing Then Return "Error recuperando información de columnas de Indices"
        RaiseEvent estado_conversion("-----------------Información de la Base de Datos recuperada----------------")

        ' Views go first so later table and column changes are not blocked by views that use them;
        ' they are rebuilt by the final step.
        mensaje = eliminar_vistas(conexion, bd_nueva, bd_antigua, dataVistasEliminadas, DtVistasOrd, DtVistasNuevas)
        If mensaje.Length > 0 Then
            ' Cleanup drops both the working copy and the reference database; the original
            ' database stays as it was.
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If

        ' Removed tables go before new ones so their keys and foreign keys are out of the way.
        mensaje = eliminar_tablas(conexion, bd_antigua, DtTablasElim, DtPksOrigen, Dt_FKsModificadas_orig, DtTablasMod)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If

        ' IX indexes of changed tables are dropped before columns change, and the reference
        ' versions are recreated after the keys.
        mensaje = eliminar_indices_IX(conexion, bd_antigua, DtIxsOr)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If


        ' New tables must exist before modificar_tablas and the key steps, since foreign keys can
        ' point from modified tables to new ones.
        mensaje = crear_tablas(conexion, bd_nueva, bd_antigua, DtTablasNuevas, DtRestriccionesDefault)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If

        ' Uses the working side's keys, foreign keys and defaults for dropping and the reference
        ' defaults for re-adding.
        mensaje = modificar_tablas(conexion, bd_nueva, bd_antigua, DtTablasMod, DtRestriccionesDefault, DtPksOrigen, Dt_FKsModificadas_orig, DtRestriccionesDefaultOrigen)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If

        ' Keys come before foreign keys because a foreign key needs a primary key or unique
        ' constraint on the referenced columns.
        mensaje = crear_restricciones_PK(conexion, bd_antigua, DtPks, DtCoPrim, DtTablasNuevas, DtTablasMod, DtCoUnic)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If
        ' Runs after every table and key exists, so both ends of each relation are present.
        mensaje = crear_restricciones_FK(conexion, bd_antigua, DtFks, DtTablasNuevas, DtTablasMod)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If

        ' Indexes are created once the structure is final.
        mensaje = crear_indices_IX(conexion, bd_antigua, DtIXs, DtColIXs)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If

        ' Views are created last, because their definitions refer to the final tables and columns.
        mensaje = crear_vistas(conexion, bd_antigua, DtVistas)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            copias.EliminarBD(bd_nueva, conexion)
            Return mensaje
        End If
        RaiseEvent estado_conversion("-----------------Conversión de Datos finalizada. Realizando post-proceso--------------------")

        ' After a successful conversion the reference database is dropped, so bd_nueva does not
        ' survive the run.
        Dim retorno = copias.EliminarBD(bd_nueva, conexion)

        Dim FechaBackup As String

        If retorno.Length > 0 Then
            copias.EliminarBD(bd_antigua, conexion)
            Escribir_log(Rutas.Logs, "Error eliminando BD de Referencia:" & retorno)
            Return retorno
        End If

        Try
            ' The backup file is moved into a timestamped folder under Rutas.CopiasSeguridad.
            Dim rutabackup As String = Rutas.CopiasSeguridad & "\Knv-" & Date.Now.ToString("yyyyMMdd-HHmmss")
            With My.Computer.FileSystem
                If Not .DirectoryExists(rutabackup) Then .CreateDirectory(rutabackup)
                .MoveFile(rutacopia, rutabackup & "\" & .GetName(rutacopia))
            End With
        Catch ex As Exception
            ' A failed move only shows a warning dialog; the conversion goes on.
            zInterCU.MessageBoxRENVEREL(ex.Message, "¡ ATENCIÓN !", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
        End Try

        ' The converted copy ends up under the database name of the active connection, which can
        ' differ from the original name.
        Dim db_actual = ConexionActiva.ConexSql.BaseDatosConexion

        ' With EliminarAntiguos the original is dropped so its name is free, and the copy takes
        ' the active database's name.
        If EliminarAntiguos Then
            retorno = copias.EliminarBD(tempbd, conexion)

            If (retorno.Length > 0) Then
                copias.EliminarBD(bd_antigua, conexion)
                Escribir_log(Rutas.Logs, "Error Eliminando Bd Original: " & retorno)
                Return retorno
            End If

            retorno = copias.RenombrarBD(bd_antigua, conexion, db_actual)

            If retorno.Length > 0 Then
                Escribir_log(Rutas.Logs, "Error Renombrando Bd Temporal: " & retorno)
                Return retorno
            End If
        Else
            FechaBackup = "Knv-" & Date.Now.ToString("yyyyMMdd-HHmmss")
            ' When the original already has the active name it is renamed away first to free that
            ' name; otherwise the copy takes the active name first and the original is then
            ' renamed to a timestamped backup name.
            If tempbd = db_actual Then
                retorno = copias.RenombrarBD(tempbd, conexion, FechaBackup)
                retorno = copias.RenombrarBD(bd_antigua, conexion, db_actual)
            Else
                retorno = copias.RenombrarBD(bd_antigua, conexion, db_actual)
                If retorno.Length > 0 Then
                    Escribir_log(Rutas.Logs, "Error Renombrando BD's : " & retorno)
                    Return retorno
                End If
                retorno = copias.RenombrarBD(tempbd, conexion, FechaBackup)
            End If
            If retorno.Length > 0 Then
                Escribir_log(Rutas.Logs, "Error Renombrando BD's : " & retorno)
                Return retorno
            End If
        End If

        ' Refreshes the metadata of every view in the active database after the swap.
        retorno = ActualizarVistasSQL(ConexionActiva.ConexSql)
        If retorno.Length > 0 Then
            Escribir_log(Rutas.Logs, "Error Actializando Vistas BD's : " & retorno)
            Return retorno
        End If

        Escribir_log(Rutas.Logs, "Proceso de Conversion Finalizado")
        Return ""

    End Function

    ''' <summary>
    ''' Runs the same conversion with the roles changed: bd_enuso is backed up and restored under a
    ''' timestamped name to serve as the reference, and bd_copia is altered to match it. At the end
    ''' the restored reference is dropped, and bd_copia takes the active database's name in place of
    ''' bd_enuso.
    ''' </summary>
    Public Function Convertir_De_Copia(conexion As String, bd_enuso As String, bd_copia As String, Optional ByVal EliminarAntiguos As Boolean = True) As String
        Dim Sql As String
        Dim DtVistas As DataTable
        Dim DtVistasOrd As DataTable
        Dim dataVistasEliminadas As DataTable
        Dim DtVistasNuevas As DataTable
        Dim DtTablasNuevas As DataTable
        Dim DtTablasMod As DataTable
        Dim DtTablasElim As DataTable
        Dim DtPks As DataTable
        Dim DtPksOrigen As DataTable
        Dim DtFks As DataSet
        Dim DtRestriccionesDefault As DataTable
        Dim DtRestriccionesDefaultOrigen As DataTable
        Dim DtCoPrim As DataTable
        Dim DtCoUnic As DataTable
        Dim Respuesta As String = ""
        Dim mensaje As String = ""
        Dim Dt_FKsModificadas As DataTable = Nothing
        Dim Dt_FKsModificadas_orig As DataTable = Nothing
        Dim DtVistaeslabonColumnasOK As DataTable = Nothing

        Dim dotcopia As String = "-"
        Dim fchact As Date = Now
        Dim tempbd As String
        Dim bdDestino As String
        Dim rutacopia As String = ""
        Dim sufbd As String

        sufbd = dotcopia & fchact.ToString("yyyyMMdd-HHmmss")
        RaiseEvent estado_conversion("------------------Realizando Copia de Seguridad------------")
        ' An empty name is passed, so the backup file name is left to the helper.
        If Not copia_seguridad(conexion, bd_enuso, rutacopia, "").Length = 0 Then
            RaiseEvent estado_conversion("-----------------Error realizando copia de Seguridad----------------")
            Escribir_log(Rutas.Logs, "Error realizando Copia de Seguridad")
            Return "Error Realizando Copia de Seguridad"
        End If
        RaiseEvent estado_conversion("------------------Creando Base de Datos Temporal------------")
        If Not copias.RestaurarBD(rutacopia, Rutas.DatosClientes(-1, ""), conexion, bd_enuso & sufbd, 0).Length = 0 Then
            RaiseEvent estado_conversion("------------------Error Creando Base de Datos Temporal------------")
            Return "Error Creando Base de Datos Temporal"
        End If

        ' bd_enuso now names the restored copy used as reference; tempbd keeps the in-use name for
        ' the final drop or rename.
        tempbd = bd_enuso
        bd_enuso = bd_enuso & sufbd
        RaiseEvent estado_conversion("------------------Recuperando Información de las Bases de Datos------------")
        ' bd_enuso plays the bd_nueva role and bd_copia the bd_antigua role in every call below.
        If obtener_tablas_todas(conexion, bd_enuso, bd_copia) Is Nothing Then Return "Error recuperando Información"
        DtVistas = obtener_vistas(conexion, bd_enuso, bd_copia)
        If DtVistas Is Nothing Then Return "Error recuperando Información"
        DtVistasOrd = DtVistas.Copy
        dataVistasEliminadas = obtener_vistas_eliminadas(conexion, bd_enuso, bd_copia)
        If dataVistasEliminadas Is Nothing Then Return "Error recuperando Información"
        DtVistasNuevas = obtener_vistas_nuevas(conexion, bd_enuso, bd_copia)
        If DtVistasNuevas Is Nothing Then Return "Error recuperando Información"
        DtTablasNuevas = obtener_tablas_nuevas(conexion, bd_enuso, bd_copia)
        If DtTablasNuevas Is Nothing Then Return "Error recuperando Información"
        DtTablasMod = obtener_tablas_modificadas(conexion, bd_enuso, bd_copia, DtTablasNuevas)
        If DtTablasMod Is Nothing Then Return "Error recuperando Información"
        DtTablasElim = obtener_tablas_eliminadas(conexion, bd_enuso, bd_copia)
        If DtTablasElim Is Nothing Then Return "Error recuperando Información"
        DtPks = obtener_PKs(conexion, bd_enuso, bd_copia)
        If DtPks Is Nothing Then Return "Error recuperando Información"
        DtPksOrigen = obtener_PKs(conexion, bd_copia, bd_enuso)
        If DtPksOrigen Is Nothing Then Return "Error recuperando Información"
        DtCoPrim = obtener_columnas_PKs(conexion, bd_enuso)
        If DtCoPrim Is Nothing Then Return "Error recuperando Información"
        DtCoUnic = obtener_columnas_UN(conexion, bd_enuso)
        If DtCoUnic Is Nothing Then Return "Error recuperando Información"
        DtFks = obtener_FKs(conexion, bd_enuso, Dt_FKsModificadas)
        If DtFks Is Nothing Then Return "Error recuperando Información"
        If obtener_FKs(conexion, bd_copia, Dt_FKsModificadas_orig) Is Nothing Then Return "Error recuperando Información"
        DtRestriccionesDefault = obtener_defaulConst(conexion, bd_enuso)
        If DtRestriccionesDefault Is Nothing Then Return "Error recuperando Información"
        DtRestriccionesDefaultOrigen = obtener_defaulConst(conexion, bd_copia)
        If DtRestriccionesDefaultOrigen Is Nothing Then Return "Error recuperando Información"
        Dim DtIXs As DataTable
        DtIXs = obtener_indices_IX(conexion, bd_enuso, bd_copia)
        If DtIXs Is Nothing Then Return "Error recuperando Información Indices nuevos"
        Dim DtIxsOr As DataTable
        DtIxsOr = obtener_indices_IX(conexion, bd_copia, bd_enuso)
        If DtIxsOr Is Nothing Then Return "Error recuperando Información Indices antiguos"
        Dim DtColIXs As DataTable
        DtColIXs = obtener_columnas_IX(conexion, bd_enuso)
        If DtColIXs Is Nothing Then Return "Error recuperando información de columnas de Indices"
        RaiseEvent estado_conversion("-----------------Información de la Base de Datos recuperada----------------")

        ' Cleanup on failure drops both bd_copia and the restored reference; the database in use
        ' is not touched.
        mensaje = eliminar_vistas(conexion, bd_enuso, bd_copia, dataVistasEliminadas, DtVistasOrd, DtVistasNuevas)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        mensaje = eliminar_tablas(conexion, bd_copia, DtTablasElim, DtPksOrigen, Dt_FKsModificadas_orig, DtTablasMod)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        mensaje = crear_tablas(conexion, bd_enuso, bd_copia, DtTablasNuevas, DtRestriccionesDefault)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        mensaje = modificar_tablas(conexion, bd_enuso, bd_copia, DtTablasMod, DtRestriccionesDefault, DtPksOrigen, Dt_FKsModificadas_orig, DtRestriccionesDefaultOrigen)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        ' Here IX indexes are dropped after the tables are altered, whereas Convertir_TODO drops
        ' them before creating tables.
        mensaje = eliminar_indices_IX(conexion, bd_copia, DtIxsOr)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        mensaje = crear_restricciones_PK(conexion, bd_copia, DtPks, DtCoPrim, DtTablasNuevas, DtTablasMod, DtCoUnic)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        mensaje = crear_restricciones_FK(conexion, bd_copia, DtFks, DtTablasNuevas, DtTablasMod)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If

        mensaje = crear_indices_IX(conexion, bd_copia, DtIXs, DtColIXs)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If
        mensaje = crear_vistas(conexion, bd_copia, DtVistas)
        If mensaje.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            copias.EliminarBD(bd_enuso, conexion)
            Return mensaje
        End If
        RaiseEvent estado_conversion("-----------------Conversión de Datos finalizada. Realizando post-proceso--------------------")

        ' Drops the restored reference copy once bd_copia is converted.
        Dim retorno = copias.EliminarBD(bd_enuso, conexion)

        Dim FechaBackup As String

        If retorno.Length > 0 Then
            copias.EliminarBD(bd_copia, conexion)
            Escribir_log(Rutas.Logs, "Error eliminando BD de Referencia:" & retorno)
            Return retorno
        End If

        Dim db_actual = ConexionActiva.ConexSql.BaseDatosConexion

        Try
            Dim rutabackup As String = Rutas.CopiasSeguridad & "\Knv-" & Date.Now.ToString("yyyyMMdd-HHmmss")
            With My.Computer.FileSystem
                If Not .DirectoryExists(rutabackup) Then .CreateDirectory(rutabackup)
                .MoveFile(rutacopia, rutabackup & "\" & .GetName(rutacopia))
            End With
        Catch ex As Exception
            zInterCU.MessageBoxRENVEREL(ex.Message, "¡ ATENCIÓN !", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
        End Try

        ' With EliminarAntiguos the in-use database is dropped and bd_copia is renamed to the
        ' active name.
        If EliminarAntiguos Then
            retorno = copias.EliminarBD(tempbd, conexion)
            retorno = copias.RenombrarBD(bd_copia, conexion, db_actual)
            If retorno.Length > 0 Then
                Escribir_log(Rutas.Logs, "Error Eliminando Bd Original: " & retorno)
                Return retorno
            End If
        Else
            FechaBackup = "Knv-" & Date.Now.ToString("yyyyMMdd-HHmmss")
            ' When the in-use database holds the active name it is renamed to a timestamped name
            ' first, so bd_copia can take the active name.
            If tempbd = ConexionActiva.ConexSql.BaseDatosConexion Then
                retorno = copias.RenombrarBD(tempbd, conexion, FechaBackup)
                retorno = copias.RenombrarBD(bd_copia, conexion, db_actual)
            Else
                retorno = copias.RenombrarBD(bd_copia, conexion, db_actual)
                retorno = copias.RenombrarBD(tempbd, conexion, FechaBackup)
            End If
            If retorno.Length > 0 Then
                Escribir_log(Rutas.Logs, "Error Renombrando BD's : " & retorno)
                Return retorno
            End If
        End If

        retorno = ActualizarVistasSQL(ConexionActiva.ConexSql)
        If retorno.Length > 0 Then
            Escribir_log(Rutas.Logs, "Error Actializando Vistas BD's : " & retorno)
            Return retorno
        End If

        Escribir_log(Rutas.Logs, "Proceso de Conversion Finalizado")
        Return ""

    End Function
    ''' <summary>
    ''' Copies one database to another server by backing it up through a share named after the
    ''' destination machine and restoring it there through the destination's master connection.
    ''' </summary>
    Public Function RecuperarRestaurar_Bd(sqlConexOrigen As zClsAplicacion.ConexBdp.ConexionSQL, sqlConexDestino As zClsAplicacion.ConexBdp.ConexionSQL) As String
        Dim sufijo = "TempConv"

        ' Builds a UNC path from the destination machine name and the folder name held in sufijo.
        Dim bdDestino As String = $"\\{sqlConexDestino.Maquina}\{sufijo}"

        ' The backup is written through the share above but read back through this local path, so
        ' the restore finds the file only when both lead to the same folder.
        Dim rutacopia As String = String.Format("C:\{0}", sufijo, sqlConexOrigen.BaseDatosConexion)

        Dim dircopia As New IO.DirectoryInfo(rutacopia)
        Dim filecopia As New IO.FileInfo($"{rutacopia}\{sqlConexOrigen.BaseDatosConexion}.bak")

        Dim respuesta As String

        ' A missing folder is only reported; the backup is still attempted.
        If Not dircopia.Exists Then
            RaiseEvent estado_conversion($"Directorio inexistene o sin permiso: '{dircopia.FullName}")
        Else
            Try
                RaiseEvent estado_conversion($"Borrando fichero de conversión previo")
                ' Clears the previous backup so the restore does not pick up an older file with
                ' the same name.
                filecopia.Delete()
                filecopia.Refresh()
            Catch ex As Exception
                RaiseEvent estado_conversion("Fichero de conversión previo inexistente")
            End Try

        End If


        ' The backup uses the source's own connection string.
        respuesta = copias.CopiarBD(sqlConexOrigen.BaseDatosConexion, sqlConexOrigen.CadenaConexionBD(), bdDestino, "", 0)
        filecopia.Refresh()

        If respuesta.Length = 0 Then
            ' RestaurarBD is called only when the backup returned an empty string; its text
            ' becomes this function's result.
            respuesta = copias.RestaurarBD(filecopia, New IO.DirectoryInfo(Rutas.DatosClientes(-1, "")), sqlConexDestino.CadenaConexionMaster(), sqlConexDestino.BaseDatosConexion, 0)
            Return respuesta
        Else
            Return respuesta
        End If

    End Function

    ''' <summary>
    ''' Appends one timestamped line to CnvDatos.log in the given folder, creating the folder if
    ''' needed. Returns 0 on success and -1 if the write throws; the callers in this class do not
    ''' check the value.
    ''' </summary>
    Public Shared Function Escribir_log(ruta As String, log As String) As Integer
        If Not My.Computer.FileSystem.DirectoryExists(ruta) Then
            My.Computer.FileSystem.CreateDirectory(ruta)
        End If
        ' The file name is fixed, so every call writes to the same log in that folder.
        ruta &= "\CnvDatos.log"
        ' The time is formatted with the current culture's conversion of Now.
        log = CStr(Now) & "> " & log & vbCrLf
        Try
            My.Computer.FileSystem.WriteAllText(ruta, log, True)
        Catch ex As Exception
            Return -1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Writes the structural differences between two databases to XML files in ruta: new and
    ''' removed tables, per-table removed and changed columns, and removed and new views. Nothing in
    ''' the databases is changed. A failed query returns Nothing, and the following WriteXml call
    ''' then throws to the caller.
    ''' </summary>
    Public Function Generar_fichero_cambios(conexion As String, bd_nueva As String, bd_antigua As String, ruta As String) As String
        Dim DtVistas As DataTable
        Dim DtVistasEliminadas As DataTable
        Dim DtTablasElim As DataTable
        Dim DtTablasNuevas As DataTable
        Dim DtTablasMod As DataTable
        Dim DtColsElim As DataTable
        Dim DtColsMod As DataTable
        Dim dtAux As DataTable
        Dim dtAuxMod As DataTable
        Dim i As Integer
        Dim FechActual As String
        Dim dSColElm As New DataSet
        Dim dSColMod As New DataSet
        DtTablasNuevas = obtener_tablas_nuevas(conexion, bd_nueva, bd_antigua)
        DtTablasNuevas.WriteXml(ruta & "\Tnuevas.xml")
        obtener_tablas_eliminadas(conexion, bd_nueva, bd_antigua).WriteXml(ruta & "\Teliminadas.xml")

        ' The new-table list is passed in so tables that are entirely new are not reported as
        ' modified.
        DtTablasMod = obtener_tablas_modificadas(conexion, bd_nueva, bd_antigua, DtTablasNuevas)
        For i = 0 To DtTablasMod.Rows.Count - 1
            dtAux = obtener_columnas_eliminadas(conexion, bd_nueva, bd_antigua, DtTablasMod.Rows(i)("object_id").ToString, DtTablasMod.Rows(i)("object_id_antigua").ToString)
            dtAuxMod = obtener_columnas_modificadas(conexion, bd_nueva, bd_antigua, DtTablasMod.Rows(i)("object_id").ToString, DtTablasMod.Rows(i)("object_id_antigua").ToString)

            dtAux.TableName = "Columnas Eliminadas de " & DtTablasMod.Rows(i)("name").ToString
            ' The changed-column list also holds columns that are entirely new, as
            ' obtener_columnas_modificadas returns both; the table name says so.
            dtAuxMod.TableName = "Columnas Nuevas y Modificadas de " & DtTablasMod.Rows(i)("name").ToString
            dSColElm.Tables.Add(dtAux)
            dSColMod.Tables.Add(dtAuxMod)
        Next
        dSColElm.WriteXml(ruta & "\ColElm.xml")
        dSColMod.WriteXml(ruta & "\ColMod.xml")
        obtener_vistas_eliminadas(conexion, bd_nueva, bd_antigua).WriteXml(ruta & "\Veliminadas.xml")
        obtener_vistas_nuevas(conexion, bd_nueva, bd_antigua).WriteXml(ruta & "\Vnuevas.xml")
        RaiseEvent estado_conversion("Ficheros Cambios Generado")

        Return ""
    End Function


    ''' <summary>
    ''' Deletes all rows from each listed table in database bd, in array order, stopping at the
    ''' first failure and returning its message. Earlier deletions stay, and tables referenced by
    ''' foreign keys must come after the tables that reference them.
    ''' </summary>
    Public Shared Function borrar_registros(conexion As String, bd As String, tablas() As String) As String
        Dim i As Integer
        Dim sql As String
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)

        Try
            Sqlconexion.Open()
            ' The USE selects the database for the unqualified table names that follow.
            sql = String.Format("USE [{0}];", bd)
            Dim cmd = New SqlCommand(sql, Sqlconexion)
            cmd.ExecuteNonQuery()
            For i = 0 To tablas.Length - 1
                ' Table names are used as given, so the caller supplies any schema prefix or
                ' brackets.
                sql = $"delete from {tablas(i)}"
                cmd = New SqlCommand(sql, Sqlconexion)
                cmd.ExecuteNonQuery()
            Next
            Return ""
        Catch ex As Exception
            Return ex.Message
        Finally
            Sqlconexion.Close()
        End Try




    End Function

    ''' <summary>
    ''' Refreshes every view of the database named in the ConexionSQL's connection string.
    ''' </summary>
    Public Shared Function ActualizarVistasSQL(conexsql As ConexBdp.ConexionSQL) As String
        Return ActualizarVistasSQL(conexsql.CadenaConexionBD())
    End Function


    ''' <summary>
    ''' Builds one batch of sp_refreshview calls, one per view in the connected database, and runs
    ''' it as a single command. It returns an empty string on success and the exception message
    ''' otherwise.
    ''' </summary>
    Public Shared Function ActualizarVistasSQL(CadConex As String) As String
        ' The SELECT appends to the same variable once per row, producing for views A and B the
        ' batch EXEC sp_refreshview 'A';EXEC sp_refreshview 'B'; which EXEC then runs.
        Dim SqlStr = "
                DECLARE @sqlcmd NVARCHAR(MAX) = ''
                SELECT @sqlcmd = @sqlcmd +  'EXEC sp_refreshview ''' + name + ''';' 
                FROM sys.objects AS so 
                WHERE so.type = 'V' 

                EXEC(@sqlcmd)"
        Dim Conexsql As New SqlConnection(CadConex)
        Dim Vistasql As New SqlCommand(SqlStr, Conexsql)
        Try
            Conexsql.Open()
            Vistasql.ExecuteNonQuery()
            Conexsql.Close()
            Return ""

        Catch ex As Exception
            If Conexsql.State = ConnectionState.Open Then
                Conexsql.Close()
            End If
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Calls Borrar on the Version table through zTableAdapter with the given connection string,
    ''' returning an empty string or the exception message.
    ''' </summary>
    Public Shared Function borrar_version_PROG(cad_conex As String) As String
        Dim Table As New zTableAdapter(cad_conex)
        Try
            Table.Borrar("Version", "", "")

            Return ""
        Catch ex As Exception

            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Replaces the content of the Version table with a single row holding codigo 1 and the given
    ''' database id, through zTableAdapter on the given connection string.
    ''' </summary>
    Public Shared Function grabarID_actual_PROG(idDatos As Integer, cad_conex As String) As String
        Dim _DtDatos As New DataTable
        Dim Table As New zTableAdapter(cad_conex)
        Try
            Table.Borrar("Version", "", "")
            ' The DataTable starts with no columns, so the codigo and IdBaseDatos columns assigned
            ' below must come from this Fill.
            Table.Fill(_DtDatos, "*", "Version", "", "", False, True, "")
            If Not _DtDatos.Rows Is Nothing Then
                Dim _dr As DataRow
                _dr = _DtDatos.NewRow
                _dr.Item("codigo") = 1
                _dr.Item("IdBaseDatos") = idDatos
                _DtDatos.Rows.Add(_dr)
                Table.Update(_DtDatos)
                Return ""
            Else
                Return "Error al consultar la tabla especificada"
            End If
        Catch ex As Exception

            Return ex.Message
        End Try

    End Function
    ''' <summary>
    ''' Same steps as grabarID_actual_PROG, using a zTableAdapter built without a connection string.
    ''' </summary>
    Public Shared Function grabarID_actual(idDatos As Integer) As String
        Dim _DtDatos As New DataTable
        Dim Table As New zTableAdapter
        Try
            Table.Borrar("Version", "", "")
            Table.Fill(_DtDatos, "*", "Version", "", "", False, True, "")
            If Not _DtDatos.Rows Is Nothing Then
                Dim _dr As DataRow
                _dr = _DtDatos.NewRow
                _dr.Item("codigo") = 1
                _dr.Item("IdBaseDatos") = idDatos
                _DtDatos.Rows.Add(_dr)
                Table.Update(_DtDatos)
                Return ""
            Else
                Return "Error al consultar la tabla especificada"
            End If
        Catch ex As Exception

            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Same as the other borrar_registros overload, but it deletes in whatever database the
    ''' connection string opens, without a USE.
    ''' </summary>
    Public Shared Function borrar_registros(conexion As String, tablas() As String) As String
        Dim i As Integer
        Dim sql As String
        Dim Sqlconexion As SqlConnection = New SqlConnection(conexion)

        Try
            Sqlconexion.Open()

            For i = 0 To tablas.Length - 1
                sql = $"delete from {tablas(i)}"
                Dim cmd = New SqlCommand(sql, Sqlconexion)
                cmd.ExecuteNonQuery()
            Next
            Return ""
        Catch ex As Exception
            Return ex.Message
        Finally
            Sqlconexion.Close()
        End Try




    End Function

    ''' <summary>
    ''' Returns every user table of the connected database that holds rows, as schema.name with
    ''' NumRegistros summed over the table's sys.partitions rows; a few system table names are
    ''' excluded.
    ''' </summary>
    Public Shared Function obtenerTablasConRegistros(conexion As String) As DataTable
        Dim tablas As New zTableAdapter(conexion)
        Dim DTresult As New DataTable
        ' The select, from, where and grouping parts are passed as separate strings to
        ' zTableAdapter.Fill; HAVING is written inside the grouping text so that tables with zero
        ' rows are left out.
        Dim Columna = "SCHEMA_NAME(A.schema_id) + '.' + A.Name as NombreTabla, SUM(B.rows) AS NumRegistros"

        Dim tablasMenU = "sys.objects A INNER JOIN sys.partitions B ON A.object_id = B.object_id"
        Dim whereMenU As String = "A.type = 'U' AND name NOT IN ('sysdiagrams','MSreplication_options','spt_monitor')"
        Dim Agrup = "A.schema_id, A.Name  HAVING SUM(B.rows)>0"

        tablas.Fill(DTresult, Columna, tablasMenU, whereMenU, "", False, True, Agrup)
        Return DTresult
    End Function

End Class
