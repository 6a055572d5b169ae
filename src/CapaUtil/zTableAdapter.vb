Imports System.Data.SqlClient
''' <summary>
''' Wraps one SqlCommand, a SqlDataAdapter built on it and a SqlCommandBuilder built on that
''' adapter, all sharing a connection obtained at construction. Every public data method rewrites
''' the same command's text, parameters and type, so each call changes what the next Update will
''' use. Failures are funnelled through mGestorErrores, which records the error, logs it and may
''' grant one retry.
''' </summary>
Public Class zTableAdapter
    Implements IDisposable

    ''' <summary>
    ''' Read only by the constructor. When True, instances created afterwards get the prompting
    ''' retry handler instead of the message-box handler. Changing it has no effect on instances
    ''' already built.
    ''' </summary>
    Public Shared ErroresModoWinhandy As Boolean = False


    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ''' <summary>
    ''' Comes from whichever handler is current. Assigning MostrarMensajesError swaps in a fresh
    ''' handler, so a previous error description is lost at that point.
    ''' </summary>
    Public ReadOnly Property ErrorDescripcion As String
        Get
            Return mGestorErrores.ErrorDescripcion
        End Get
    End Property

    ''' <summary>
    ''' Zero until the handler logs an error; after that it holds the SqlException's ErrorCode, or
    ''' the fixed code set for other exceptions. The fill methods read it when
    ''' NoActuarSiErroresPrevios is set.
    ''' </summary>
    Public ReadOnly Property ErrorCodigo As Integer
        Get
            Return mGestorErrores.ErrorCodigo
        End Get
    End Property

    ''' <summary>
    ''' Managed thread id of the creating thread. It is passed with the connection string to
    ''' DameConexionCompartida and exposed through ThreadID.
    ''' </summary>
    Private mThreadID As Integer
    ''' <summary>
    ''' The single command behind every operation, and also the adapter's SelectCommand. Each call
    ''' overwrites its CommandText, Parameters and CommandType.
    ''' </summary>
    Private ITaCommand As SqlClient.SqlCommand
    Private ITaAdapter As SqlClient.SqlDataAdapter
    Private ITaConnection As SqlClient.SqlConnection
    Private ITaCommandBuilder As SqlClient.SqlCommandBuilder
    ''' <summary>
    ''' Table and SELECT text of the last fill. Update keeps the current command text only while the
    ''' table passed in is this same object and the text still equals mComandoFill; otherwise it
    ''' falls back to SELECT * FROM the table name.
    ''' </summary>
    Private mTablaFill As DataTable
    Private mComandoFill As String = ""
    ''' <summary>
    ''' SELECT text the command builder last took its schema from. Update compares against it so
    ''' RefreshSchema runs only when the text has changed.
    ''' </summary>
    Private mComandoEsquema As String = ""


    ''' <summary>
    ''' mUpdated and mAdded count rows since the last progress event and return to zero each time an
    ''' event is raised. The Count fields keep the running total that the event reports.
    ''' </summary>
    Private mUpdated, mUpdatedCount As Integer
    Private mAdded, mAddedCount As Integer
    Private mGestorErrores As GestorExcepcionesTableAdapterBase

    ''' <summary>
    ''' When True, the fill methods return 0 without querying while ErrorCodigo still holds a code
    ''' from an earlier call. The check happens before the error state is reset. Updates, scalars
    ''' and deletes ignore this flag.
    ''' </summary>
    Public NoActuarSiErroresPrevios As Boolean

    ''' <summary>
    ''' Uses the default database string of the active application connection.
    ''' </summary>
    Public Sub New()
        Me.New(zClsAplicacion.ConexionActiva.ConexSql.CadenaConexionBD())
    End Sub

    ''' <summary>
    ''' IndiceBD selects which database string of the connection to use. A Nothing connection falls
    ''' back to the active one.
    ''' </summary>
    Public Sub New(C As zClsAplicacion.ConexBdp, IndiceBD As Integer)
        Me.New(If(C Is Nothing, zClsAplicacion.ConexionActiva.ConexSql, C.ConexSql).CadenaConexionBD(IndiceBD))
    End Sub

    Public Sub New(C As zClsAplicacion.ConexBdp.ConexionSQL)

        Me.New(C.CadenaConexionBD())

    End Sub

    ''' <summary>
    ''' Main constructor; the other overloads end here. A Nothing or empty string falls back to the
    ''' active connection's default database string.
    ''' </summary>
    Public Sub New(CadenaConexion As String)

        If (CadenaConexion Is Nothing OrElse CadenaConexion = "") Then
            CadenaConexion = zClsAplicacion.ConexionActiva.ConexSql.CadenaConexionBD()
        End If

        ' The handler decides what the user sees on failure and whether a retry is offered.
        ' MostrarMensajesError can replace it later.
        If ErroresModoWinhandy Then
            mGestorErrores = New GestorExcepcionesTableAdapterConReintentos
        Else
            mGestorErrores = New GestorExcepcionesTableAdapterMsgbox
        End If

        mThreadID = Threading.Thread.CurrentThread.ManagedThreadId
        ' The connection is not opened here. Each method opens it only if it finds it closed and
        ' closes it again when done, so a connection the caller opened (for instance for a
        ' transaction) stays open.
        ITaConnection = zClsAplicacion.Sql.DameConexionCompartida(CadenaConexion, mThreadID)
        ITaCommand = New SqlCommand("", ITaConnection)


        ' The builder attaches to the adapter and generates INSERT, UPDATE and DELETE from
        ' whatever SELECT sits in ITaCommand when Update runs. That is why the fill and update
        ' methods track that text.
        ITaAdapter = New SqlDataAdapter(ITaCommand)
        ITaCommandBuilder = New SqlCommandBuilder(ITaAdapter)

        ' The shared timeout settings are copied once, at construction, and later changes do not
        ' reach this command. The DataTable overload of BulkCopy reads them again on every call.
        If TimeOutPersonalizado Then
            ITaCommand.CommandTimeout = TimeOutPersonalizadoSegundos
        End If

    End Sub
    ''' <summary>
    ''' Replaces the connection object with a new one on the same connection string and points the
    ''' command at it. Later calls use the new object because they assign ITaConnection to the
    ''' command before running.
    ''' </summary>
    Public Sub ReasignarConexionNueva()
        ITaConnection = New SqlConnection(ITaConnection.ConnectionString())
        ITaCommand.Connection = ITaConnection
    End Sub

    Public Sub CerrarConexion()
        If ITaConnection.State = ConnectionState.Open Then ITaConnection.Close()
    End Sub

    ''' <summary>
    ''' Empty SELECT and FROM mean the command text left by the last fill on this table is reused.
    ''' Otherwise SELECT * FROM the table name is used.
    ''' </summary>
    Public Function Update(dataTable As DataTable) As Integer
        Return Update(dataTable, "", "")
    End Function

    ''' <summary>
    ''' Sends the table's pending inserts, updates and deletes through commands the builder derives
    ''' from a SELECT. With sSELECT and sFROM that SELECT is built here; otherwise it comes from the
    ''' last fill. Returns the adapter's count of processed rows, or 0 when every attempt failed.
    ''' </summary>
    Public Function Update(dataTable As DataTable, sSELECT As String, sFROM As String) As Integer
        Dim sMsg As String
        Dim Reintentar As Boolean

        mGestorErrores.ErrorInicializar()


        ' Example: sSELECT "Id, Nombre" and sFROM "Clientes" give "SELECT Id, Nombre" CrLf "FROM
        ' Clientes". Recording this as mTablaFill and mComandoFill lets the following check keep
        ' it instead of replacing it with SELECT *.
        If sSELECT <> "" AndAlso sFROM <> "" Then
            ITaCommand.CommandText = "SELECT " & sSELECT & vbCrLf & _
                                        "FROM " & sFROM
            ITaCommandBuilder.RefreshSchema()
            mTablaFill = dataTable
            mComandoFill = ITaCommand.CommandText
            mComandoEsquema = ITaCommand.CommandText
        End If

        ' Example: after Fill(dt, "*", "Clientes", "Id = 5"), the text matches mComandoFill and dt
        ' is mTablaFill, so the filtered SELECT stays. For another table, or after a scalar call
        ' rewrote the text, it becomes SELECT * FROM that table's TableName.
        If ITaCommand.CommandText = "" OrElse mTablaFill IsNot dataTable OrElse ITaCommand.CommandText <> mComandoFill Then
            ITaCommand.CommandText = "SELECT * FROM " & dataTable.TableName
        End If
        ' RefreshSchema makes the builder drop its generated commands and rebuild them from the
        ' current SELECT on the next Update. Without it, the builder could keep commands built for
        ' a different table.
        If ITaCommand.CommandText <> mComandoEsquema Then
            ITaCommandBuilder.RefreshSchema()
            mComandoEsquema = ITaCommand.CommandText
        End If
        ' True so the transaction manager can also attach any open transaction to the
        ' builder-generated commands, which can be produced now that a SELECT is in place.
        zComprobarSiTransaccion(True)   ' [02/03/2012]

        Reintentar = False
        ' Shared retry pattern. The first failure goes to GestionarError, which logs it and, with
        ' the retry handler, may set ReintentarConsulta. A second failure is only logged and ends
        ' the loop. Since Continue Do jumps to the Loop Until test, at most two attempts are made.
        Do
            Try
                ' Assigning to the function name and then exiting returns the adapter's row count
                ' directly.
                Update = ITaAdapter.Update(dataTable)
                Exit Function
            Catch ex As Exception
                ' The Traduc(6538) format has two slots. They are filled with the FROM text (or
                ' the table name when none was given) and the exception message.
                sMsg = String.Format(Traducs.Traducs.Traduc(6538), If(sFROM = "", dataTable.TableName, sFROM), ex.Message)
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If

                Continue Do
            End Try
        Loop Until Not Reintentar

        Return 0
    End Function

    ''' <summary>
    ''' Same as the table overload, but only the given rows are sent. The SELECT comes from the
    ''' first row's table.
    ''' </summary>
    Public Function Update(dataRows() As DataRow) As Integer
        Dim sRaiz As String
        Dim sMsg As String
        Dim Reintentar As Boolean

        mGestorErrores.ErrorInicializar()


        ' The error state is reset before this check. An empty or Nothing array therefore clears
        ' any earlier error and returns 0 without touching the command.
        If dataRows Is Nothing OrElse dataRows.Length < 1 Then Return 0
        sRaiz = dataRows(0).Table.TableName

        If ITaCommand.CommandText = "" OrElse mTablaFill IsNot dataRows(0).Table OrElse ITaCommand.CommandText <> mComandoFill Then
            ITaCommand.CommandText = "SELECT * FROM " & sRaiz
        End If
        If ITaCommand.CommandText <> mComandoEsquema Then
            ITaCommandBuilder.RefreshSchema()
            mComandoEsquema = ITaCommand.CommandText
        End If

        zComprobarSiTransaccion(True)   ' [02/03/2012]

        Reintentar = False
        Do
            Try
                Update = ITaAdapter.Update(dataRows)
                Exit Function
            Catch ex As Exception
                sMsg = String.Format(Traducs.Traducs.Traduc(6538), sRaiz, ex.Message)
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If

                Continue Do
            End Try
        Loop Until Not Reintentar

        Return 0
    End Function

    ''' <summary>
    ''' Builds the SELECT from its parts, one clause per line, and hands it to LanzarComandoFill,
    ''' which records it for a later Update. Example: Fill(dt, "Id, Nombre", "Clientes", "Activo =
    ''' 1", "Nombre") yields SELECT Id, Nombre / FROM Clientes / WHERE (Activo = 1) / ORDER BY
    ''' Nombre, each line ending in CrLf.
    ''' </summary>
    Public Function Fill(DataTable As DataTable, sSELECT As String, sFROM As String, Optional sWHERE As String = "",
                         Optional sORDER_BY As String = "", Optional ForzarAllowNull As Boolean = False, Optional ClearBeforeFill As Boolean = True, Optional sGROUP_BY As String = "") As Integer
        Dim S As String
        Dim c As String = ControlChars.CrLf

        If NoActuarSiErroresPrevios AndAlso ErrorCodigo <> 0 Then Return 0


        S = "SELECT " & sSELECT & c & _
              "FROM " & sFROM & c

        ' Clauses are appended in the order SQL requires (WHERE, GROUP BY, ORDER BY), and each is
        ' skipped when its text is empty.
        If sWHERE <> "" Then S &= "WHERE (" & sWHERE & ")" & c

        If sGROUP_BY <> "" Then S &= "GROUP BY " & sGROUP_BY & c

        If sORDER_BY <> "" Then S &= "ORDER BY " & sORDER_BY & c

        ' Lets rows with NULLs load into tables whose columns were defined as not nullable, which
        ' would otherwise fail when EndLoadData checks constraints.
        If ForzarAllowNull Then
            For Each col As DataColumn In DataTable.Columns
                col.AllowDBNull = True
            Next
        End If

        ' With ClearBeforeFill False, the new rows are added to those already present. Rows whose
        ' primary key matches an existing row refresh that row instead, as DataAdapter.Fill does.
        If ClearBeforeFill Then DataTable.Clear()

        Return LanzarComandoFill(DataTable, S, If(sFROM = "", DataTable.TableName, sFROM))

    End Function

    ''' <summary>
    ''' Parameterised variant of Fill with its own retry loop rather than LanzarComandoFill. Params
    ''' must be a list, since ToArray is called on it. Returns -1 when every attempt failed, whereas
    ''' the other fills return 0.
    ''' </summary>
    Public Function FillConParametros(DataTable As DataTable, sSELECT As String, sFROM As String, sWHERE As String,
                                                 Params As List(Of SqlParameter), Optional sORDER_BY As String = "", Optional ForzarAllowNull As Boolean = False,
                                                 Optional ClearBeforeFill As Boolean = True, Optional sGROUP_BY As String = "") As Integer
        Dim S As String
        Dim c As String = ControlChars.CrLf
        Dim Reintentar As Boolean

        If NoActuarSiErroresPrevios AndAlso ErrorCodigo <> 0 Then Return 0

        mGestorErrores.ErrorInicializar()

        S = "SELECT " & sSELECT & c & _
              "FROM " & sFROM & c

        If sWHERE <> "" Then S &= "WHERE (" & sWHERE & ")" & c
        If sGROUP_BY <> "" Then S &= "GROUP BY " & sGROUP_BY & c
        If sORDER_BY <> "" Then S &= "ORDER BY " & sORDER_BY & c

        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = S
        mTablaFill = DataTable
        mComandoFill = S
        ITaCommand.CommandType = CommandType.Text

        ' Earlier parameters are removed first. A SqlParameter can belong to only one command's
        ' collection, so clearing after a successful fill lets the caller reuse the list.
        ITaCommand.Parameters.Clear()
        ITaCommand.Parameters.AddRange(Params.ToArray)

        If ForzarAllowNull Then
            For Each col As DataColumn In DataTable.Columns
                col.AllowDBNull = True
            Next
        End If

        If ClearBeforeFill Then DataTable.Clear()

        zComprobarSiTransaccion(True)   ' [02/03/2012]

        Reintentar = False
        Do
        Try
            ' BeginLoadData suspends constraints, notifications and index upkeep while rows load.
            ' EndLoadData turns them back on and can throw if the loaded rows break a constraint,
            ' which lands in the Catch.
            DataTable.BeginLoadData()

            Dim r As Integer = ITaAdapter.Fill(DataTable)

            DataTable.EndLoadData()

            ITaCommand.Parameters.Clear()

            Return r
        Catch ex As Exception
            Dim sTabla As String
            Dim sMsg As String

            ' Leaves load mode even after a failure. An exception from EndLoadData itself is
            ' ignored so that the original error is the one reported.
            Try
                DataTable.EndLoadData()
            Catch ex2 As Exception
            End Try
            Try
                sTabla = If(sFROM = "", DataTable.TableName, sFROM)
            Catch ex2 As Exception
                sTabla = ""
            End Try
            ' The Traduc(6540) format takes the table or FROM text and the exception message.
            sMsg = String.Format(Traducs.Traducs.Traduc(6540), sTabla, ex.Message)
            If Not Reintentar Then
                If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                    Reintentar = mGestorErrores.ReintentarConsulta
                End If
            Else
                Reintentar = False
                mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
            End If

        End Try
        Loop Until Not Reintentar

        Return -1
    End Function

    ''' <summary>
    ''' Runs caller-written SQL as it stands. The query text also serves as the name shown in the
    ''' error message.
    ''' </summary>
    Public Function FillRaw(DataTable As DataTable, rawConsulta As String, ForzarAllowNull As Boolean, ClearBeforeFill As Boolean) As Integer

        If NoActuarSiErroresPrevios AndAlso mGestorErrores.ErrorCodigo <> 0 Then Return 0


        If ForzarAllowNull Then
            For Each col As DataColumn In DataTable.Columns
                col.AllowDBNull = True
            Next
        End If

        If ClearBeforeFill Then DataTable.Clear()

        Return LanzarComandoFill(DataTable, rawConsulta, rawConsulta)

    End Function

    ''' <summary>
    ''' Parameters are attached before LanzarComandoFill runs. It clears them when the fill ends,
    ''' whether it succeeded or not.
    ''' </summary>
    Public Function FillRawconParametros(DataTable As DataTable, rawConsulta As String, ForzarAllowNull As Boolean, ClearBeforeFill As Boolean,
                           Params As List(Of SqlParameter)) As Integer

        If NoActuarSiErroresPrevios AndAlso mGestorErrores.ErrorCodigo <> 0 Then Return 0


        If ForzarAllowNull Then
            For Each col As DataColumn In DataTable.Columns
                col.AllowDBNull = True
            Next
        End If

        ITaCommand.Parameters.Clear()
        ITaCommand.Parameters.AddRange(Params.ToArray)

        If ClearBeforeFill Then DataTable.Clear()

        Return LanzarComandoFill(DataTable, rawConsulta, rawConsulta)

    End Function

    ''' <summary>
    ''' Common fill path. It records the table and SQL as mTablaFill and mComandoFill, so a
    ''' following Update on the same table derives its commands from this query, then fills with the
    ''' shared retry loop. Parameters already on the command are kept, which is why the
    ''' parameterised callers attach theirs beforehand.
    ''' </summary>
    Public Function LanzarComandoFill(datatable As DataTable, ComandoSQL As String, Nombretabla As String) As Integer
        Dim sMsg As String
        Dim Reintentar As Boolean


        mGestorErrores.ErrorInicializar()
        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = ComandoSQL
        mTablaFill = datatable
        mComandoFill = ComandoSQL
        ITaCommand.CommandType = CommandType.Text

        zComprobarSiTransaccion(True)

        Reintentar = False
        Do
            Try
                datatable.BeginLoadData()

                ' DataAdapter.Fill opens and closes the connection itself when it finds it closed,
                ' so no explicit Open is needed here.
                Dim r As Integer = ITaAdapter.Fill(datatable)

                datatable.EndLoadData()

                ITaCommand.Parameters.Clear()

                ' A failed fill also returns 0, so callers check ErrorCodigo to tell it apart from
                ' an empty result.
                Return r
            Catch ex As Exception
                Try
                    datatable.EndLoadData()
                Catch ex2 As Exception
                End Try
                sMsg = String.Format(Traducs.Traducs.Traduc(6540), Nombretabla, ex.Message)
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If


                Continue Do
            End Try
        Loop Until Not Reintentar


        ITaCommand.Parameters.Clear()


        Return 0
    End Function

    ''' <summary>
    ''' Navigation moves used by FillNavegacion and FillNavegacionMulticlave: the extremes, the
    ''' neighbours of a value, LIKE, the first row at or above a value, and an exact match.
    ''' </summary>
    Public Enum CmdNaveg
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
        Parecido = 5
        IgualOSuperior = 6
        Exacto = 7
    End Enum

    ''' <summary>
    ''' Fills the table with the row or rows reached by moving from ValorColumna along Columna,
    ''' using templates whose placeholders are replaced afterwards. Example: Siguiente on table
    ''' Articulos, column Codigo, value A'1 becomes SELECT TOP (1) * FROM Articulos WHERE (Codigo
    ''' &gt; 'A''1') ORDER BY Codigo.
    ''' </summary>
    Public Function FillNavegacion(Tipo As CmdNaveg, dataTable As DataTable, Columna As String, ValorColumna As String,
                                   Optional FiltroOrderBy As String = "") As Integer
        Dim S As String
        Dim c As String = ControlChars.CrLf

        If NoActuarSiErroresPrevios AndAlso mGestorErrores.ErrorCodigo <> 0 Then Return 0


        Dim Ordenacion As String
        ' FiltroOrderBy only changes the sort; comparisons stay on Columna. Anterior and Siguiente
        ' therefore take the first row, by that order, among those past the value.
        If FiltroOrderBy IsNot Nothing AndAlso FiltroOrderBy <> "" Then
            Ordenacion = FiltroOrderBy
        Else
            Ordenacion = Columna
        End If

        Select Case Tipo
            ' Not limited by TOP, so every row sharing the minimum value is returned.
            Case CmdNaveg.Primero
                S = "SELECT   *" & c & _
                    "FROM     [Tabla]" & c & _
                    "WHERE    ([Columna] =" & c & _
                    "         (SELECT     MIN([Columna])" & c & _
                    "         FROM        [Tabla]))"

            Case CmdNaveg.Anterior
                S = "SELECT   TOP (1) *" & c & _
                        "FROM     [Tabla]" & c & _
                        "WHERE    ([Columna] < @ValorColumna)" & c & _
                        "ORDER BY [Ordenacion] DESC"
                ' Anterior and Siguiente need a current value. With none, S becomes empty, the
                ' table is cleared below, and 0 is returned without querying.
                If ValorColumna = "" Then S = ""

            Case CmdNaveg.Siguiente
                S = "SELECT   TOP (1) *" & c & _
                        "FROM     [Tabla]" & c & _
                        "WHERE    ([Columna] > @ValorColumna)" & c & _
                        "ORDER BY [Ordenacion]"
                If ValorColumna = "" Then S = ""

            Case CmdNaveg.Ultimo
                S = "SELECT   *" & c & _
                      "FROM     [Tabla]" & c & _
                      "WHERE    ([Columna] =" & c & _
                      "         (SELECT     MAX([Columna])" & c & _
                      "         FROM        [Tabla]))"

            ' No wildcards are added; the caller includes % or _ in ValorColumna.
            Case CmdNaveg.Parecido
                S = "SELECT   *" & c & _
                        "FROM     [Tabla]" & c & _
                        "WHERE    ([Columna] Like @ValorColumna)" & c & _
                        "ORDER BY [Ordenacion]"

            Case CmdNaveg.IgualOSuperior
                S = "SELECT   TOP (1) *" & c & _
                        "FROM     [Tabla]" & c & _
                        "WHERE    ([Columna] >= @ValorColumna)" & c & _
                        "ORDER BY [Ordenacion]"

            Case CmdNaveg.Exacto
                S = "SELECT   *" & c & _
                        "FROM     [Tabla]" & c & _
                        "WHERE    ([Columna] = @ValorColumna)" & c & _
                        "ORDER BY [Ordenacion]"
            Case Else
                S = ""
        End Select

        ' Placeholders are replaced in this order. The value is enclosed in single quotes with its
        ' own quotes doubled. Templates without @ValorColumna are left unchanged by that last
        ' step.
        S = S.Replace("[Tabla]", dataTable.TableName)
        S = S.Replace("[Columna]", Columna)
        S = S.Replace("[Ordenacion]", Ordenacion)
        S = S.Replace("@ValorColumna", "'" & Replace(ValorColumna, "'", "''") & "'")

        ' The table is emptied before the empty-command check, so a move that yields no SQL still
        ' leaves it empty.
        dataTable.Clear()

        If S = "" Then Return 0
        Return LanzarComandoFill(dataTable, S, dataTable.TableName)

    End Function

    ''' <summary>
    ''' Navigates over a composite key. The pivot column is the one moved along; each other column
    ''' whose value is not empty is fixed with an equality filter, added to both the outer query and
    ''' any MIN or MAX subquery. zSQL.ValorToStringSQL turns values into SQL text, and they appear
    ''' in the query exactly as it returns them.
    ''' </summary>
    Public Function FillNavegacionMulticlave(Tipo As CmdNaveg, dataTable As DataTable, Columnas() As String, ValoresColumna() As Object,
                                             Optional Pivote As Integer = -1, Optional FiltroOrderBy As String = "") As Integer
        Dim S, sColCadenaWHERE, sColPivote, KPivote, VPivote As String
        Dim c As Integer

        Dim CadenaWHERE As String = ""

        If NoActuarSiErroresPrevios AndAlso ErrorCodigo <> 0 Then Return 0


        mGestorErrores.ErrorInicializar()

        Dim MaxColumnIndex As Integer = Columnas.GetUpperBound(0)
        ' Example: with three columns, a Pivote of -1 or 5 both become 2, the last column.
        If Pivote < 0 OrElse Pivote > MaxColumnIndex Then Pivote = MaxColumnIndex

        'Obtenemos los nombres de Columna y los valores a utilizar
        sColPivote = Columnas(Pivote)
        VPivote = zSQL.ValorToStringSQL(ValoresColumna(Pivote))
        If FiltroOrderBy IsNot Nothing AndAlso FiltroOrderBy <> "" Then
            KPivote = FiltroOrderBy
        Else
            KPivote = sColPivote
        End If

        'Obtenemos la cadena WHERE excluyendo la columna PIVOTE
        For c = 0 To MaxColumnIndex
            If c = Pivote Then Continue For
            sColCadenaWHERE = zSQL.ValorToStringSQL(ValoresColumna(c))
            ' Example: Columnas {Serie, Numero}, Siguiente and pivot 1 give WHERE (Numero > V1 AND
            ' Serie = V0) ORDER BY Numero, where V0 and V1 are the strings ValorToStringSQL
            ' returned. A value that converts to an empty string or to '' drops its column from
            ' the filter.
            If sColCadenaWHERE <> "" And sColCadenaWHERE <> "''" Then
                If CadenaWHERE <> "" Then CadenaWHERE &= " AND "
                CadenaWHERE &= String.Format("{0} = {1}", Columnas(c), sColCadenaWHERE)
            End If
        Next c

        '********* Creamos el select -> S *********************
        Dim NombreTabla, Columnas_K, WHERE_K, ORDER_BY_K As String
        NombreTabla = dataTable.TableName
        Columnas_K = ""
        WHERE_K = ""
        ORDER_BY_K = ""

        Select Case Tipo
            ' TOP (1) keeps a single row even when several share the minimum. The other-key filter
            ' goes into the subquery so the minimum is taken within the current group.
            Case CmdNaveg.Primero
                Columnas_K = "TOP (1) *"
                If CadenaWHERE = "" Then
                    WHERE_K = String.Format("{0} = (SELECT  MIN({0}) FROM {1})", sColPivote, NombreTabla)
                Else
                    WHERE_K = String.Format("{0} = (SELECT  MIN({0}) FROM {1} WHERE {2})", sColPivote, NombreTabla, CadenaWHERE)
                End If
                ORDER_BY_K = ""

            ' When the pivot value is empty the method exits with 0, leaving the table untouched,
            ' unlike FillNavegacion, which clears it. Otherwise the nearest smaller pivot value is
            ' found by sorting descending.
            Case CmdNaveg.Anterior
                'NOTA. SE PIERDE EL ORDER BY si viene ya informado
                If VPivote = "" Then Exit Function
                Columnas_K = "TOP (1) *"
                WHERE_K = String.Format("{0} < {1}", sColPivote, VPivote)
                ORDER_BY_K = KPivote & " DESC"

            Case CmdNaveg.Siguiente
                'NOTA. SE PIERDE EL ORDER BY si viene ya informado
                If VPivote = "" Then Exit Function
                Columnas_K = "TOP (1) *"
                WHERE_K = String.Format("{0} > {1}", sColPivote, VPivote)
                ORDER_BY_K = KPivote

            Case CmdNaveg.Ultimo
                Columnas_K = "TOP (1) *"
                If CadenaWHERE = "" Then
                    WHERE_K = String.Format("{0} = (SELECT  MAX({0}) FROM {1})", sColPivote, NombreTabla)
                Else
                    WHERE_K = String.Format("{0} = (SELECT  MAX({0}) FROM {1} WHERE {2})", sColPivote, NombreTabla, CadenaWHERE)
                End If
                ORDER_BY_K = ""

            Case CmdNaveg.Parecido
                Columnas_K = "*"
                WHERE_K = String.Format("{0} LIKE {1}", sColPivote, VPivote)
                ORDER_BY_K = KPivote

            Case CmdNaveg.IgualOSuperior
                Columnas_K = "TOP (1) *"
                WHERE_K = String.Format("{0} >= {1}", sColPivote, VPivote)
                ORDER_BY_K = KPivote

            Case CmdNaveg.Exacto
                Columnas_K = "*"
                WHERE_K = String.Format("{0} = {1}", sColPivote, VPivote)
                ORDER_BY_K = KPivote

        End Select

        '**** Comprobamos que el objeto SELECT ha sido correctamente inicializado
        If Columnas_K = "" Then Exit Function
        '************************************************


        If CadenaWHERE <> "" Then
            ' The fixed-key filter is appended to every move, so Anterior and Siguiente stay
            ' inside the group defined by the other columns.
            WHERE_K = String.Format("{0} AND {1}", WHERE_K, CadenaWHERE)
        End If

        ' Only Primero and Ultimo leave ORDER BY empty.
        If ORDER_BY_K = "" Then
            S = String.Format("SELECT {0} FROM {1} WHERE ({2})", Columnas_K, NombreTabla, WHERE_K)
        Else
            S = String.Format("SELECT {0} FROM {1} WHERE ({2}) ORDER BY {3}", Columnas_K, NombreTabla, WHERE_K, ORDER_BY_K)
        End If

        '*** Rellenamos el DataTable con la query anterior
        dataTable.Clear()
        Return LanzarComandoFill(dataTable, S, If(NombreTabla = "", dataTable.TableName, NombreTabla))
    End Function


    ''' <summary>
    ''' Adds conditions for KeyColumns and KeyValues to sWHERE through zSQL.AmpliarCadenaWHERE, then
    ''' calls Fill. When ClaveNula comes back True, it returns 0 without querying or clearing the
    ''' table.
    ''' </summary>
    Public Function FillMulticlave(
       DataTable As DataTable,
       sSELECT As String,
       sFROM As String,
       Optional sWHERE As String = "",
       Optional KeyColumns() As DataColumn = Nothing,
       Optional KeyValues() As Object = Nothing,
       Optional sORDER_BY As String = "",
       Optional ForzarAllowNull As Boolean = False,
       Optional ClearBeforeFill As Boolean = True) As Integer

        Dim ClaveNula As Boolean = False
        sWHERE = zSQL.AmpliarCadenaWHERE(sWHERE, KeyColumns, KeyValues, ClaveNula)

        If ClaveNula Then Return 0

        Return Fill(DataTable, sSELECT, sFROM, sWHERE, sORDER_BY, ForzarAllowNull, ClearBeforeFill)

    End Function

    'Si devuelve nothing, significa que ha habido algún error.
    Public Enum TaCmdUtil
        UltimoCodigo = 1
        NumRegistrosConValor
        NumRegistros
    End Enum

    ''' <summary>
    ''' Runs one aggregate query and returns its single value, or Nothing after a failure. Example:
    ''' NumRegistrosConValor on Clientes, column Pais, value ES gives SELECT COUNT(*) FROM Clientes
    ''' WHERE (Pais = 'ES'). That type ignores sWHERE; the other two append it after WHERE without
    ''' parentheses.
    ''' </summary>
    Public Function UtilEscalar(Tipo As TaCmdUtil, NombreTabla As String, Columna As String, ValorColumna As String, Optional sWHERE As String = "") As Object
        Dim S As String
        Dim c As String = ControlChars.CrLf
        Dim r As Object = Nothing
        Dim RevisarConexionel As Boolean
        Dim Reintentar As Boolean

        Select Case Tipo
            Case TaCmdUtil.UltimoCodigo
                S = "SELECT   MAX([Columna])" & c & _
                        "FROM     [Tabla]"
                If sWHERE <> "" Then S &= c & "WHERE " & sWHERE
            Case TaCmdUtil.NumRegistrosConValor
                S = "SELECT   COUNT(*)" & c & _
                        "FROM     [Tabla]" & c & _
                        "WHERE ([Columna] = @ValorColumna)"
            Case TaCmdUtil.NumRegistros
                S = "SELECT   COUNT(*)" & c & _
                    "FROM     [Tabla]"
                If sWHERE <> "" Then S &= c & "WHERE " & sWHERE

            Case Else
                S = ""
        End Select

        S = S.Replace("[Tabla]", NombreTabla)
        S = S.Replace("[Columna]", Columna)
        S = S.Replace("@ValorColumna", "'" & Replace(ValorColumna, "'", "''") & "'")

        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = S
        ITaCommand.CommandType = CommandType.Text

        ' False because the command builder plays no part in an aggregate query, and this text is
        ' not a SELECT it should derive commands from.
        zComprobarSiTransaccion(False)   ' [02/03/2012]

        Reintentar = False
        Do
            Try
                ' The connection is opened only if closed, and the flag makes Finally close it
                ' again. Finally also runs on Return, so the value is read before closing. On a
                ' retry, this same check reopens the connection.
                If ITaConnection.State = ConnectionState.Closed Then
                    RevisarConexionel = True
                    ITaConnection.Open()
                End If
                r = ITaCommand.ExecuteScalar

                Return r
            Catch ex As Exception
                Dim sMsg As String = "Error en UtilEscalar: " & ex.Message
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If


                Continue Do
            Finally
                If RevisarConexionel Then
                    ITaConnection.Close()
                End If
            End Try
        Loop Until Not Reintentar

        Return r
    End Function

    ''' <summary>
    ''' Multi-column version of UtilEscalar with the pivot fixed to the last column; the other
    ''' columns with non-empty values become equality filters. Example: Columnas {Serie, Numero}
    ''' with UltimoCodigo gives SELECT MAX(Numero) FROM table WHERE (Serie = V0). Only UltimoCodigo
    ''' and NumRegistrosConValor build a query; NumRegistros returns Nothing without running
    ''' anything.
    ''' </summary>
    Public Function UtilEscalarMulticlave(Tipo As TaCmdUtil, NombreTabla As String, Columnas() As String, ValoresColumna() As Object) As Object

        Dim S As String
        Dim c As Integer
        Dim RevisarConexionel As Boolean

        Dim CadenaWHERE As String = ""
        Dim ValorWHERE, sColPivote, VPivote As String

        Dim MaxColumnIndex As Integer = Columnas.GetUpperBound(0)

        'Obtenemos los nombres de Columna y los valores a utilizar
        Dim Pivote As Integer = MaxColumnIndex
        sColPivote = Columnas(Pivote)
        VPivote = zSQL.ValorToStringSQL(ValoresColumna(Pivote))

        'Obtenemos la cadena WHERE excluyendo la columna PIVOTE
        For c = 0 To MaxColumnIndex - 1
            If c = Pivote Then Continue For
            ValorWHERE = zSQL.ValorToStringSQL(ValoresColumna(c))
            If ValorWHERE <> "" And ValorWHERE <> "''" Then
                If CadenaWHERE <> "" Then CadenaWHERE &= " AND "
                CadenaWHERE &= String.Format("{0} = {1}", Columnas(c), ValorWHERE)
            End If
        Next c

        '********* Creamos el select -> S *********************
        Dim NombreColumn, NombreWHERE, ORDER_BY_NombreColumnas As String
        NombreColumn = ""
        NombreWHERE = ""
        ORDER_BY_NombreColumnas = ""

        Select Case Tipo
            Case TaCmdUtil.UltimoCodigo
                NombreColumn = String.Format("MAX({0})", sColPivote)
                NombreWHERE = CadenaWHERE
                ORDER_BY_NombreColumnas = ""

            Case TaCmdUtil.NumRegistrosConValor
                NombreColumn = String.Format("COUNT(*)")
                NombreWHERE = String.Format("{0} = {1}", sColPivote, VPivote)
                If CadenaWHERE <> "" Then NombreWHERE &= " AND " & CadenaWHERE
                ORDER_BY_NombreColumnas = ""

        End Select

        '**** Comprobamos que el objeto SELECT se ha inicializado correctamente.
        If NombreColumn = "" Then Exit Function
        '************************************************


        S = String.Format("SELECT {0} FROM {1}", NombreColumn, NombreTabla)

        'Añadimos la columna WHERE
        If NombreWHERE <> "" Then
            S = String.Format("{0} WHERE ({1})", S, NombreWHERE)
        End If
        'Añadimos la columna ORDER BY
        If ORDER_BY_NombreColumnas <> "" Then
            S = String.Format("{0} ORDER BY {1}", S, ORDER_BY_NombreColumnas)
        End If

        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = S
        ITaCommand.CommandType = CommandType.Text

        zComprobarSiTransaccion(False)   ' [02/03/2012]

        Dim Reintentar As Boolean = False
        Do
            Try
                If ITaConnection.State = ConnectionState.Closed Then
                    RevisarConexionel = True
                    ITaConnection.Open()
                End If
                ' Returns from inside Try; Finally then closes the connection only if this method
                ' opened it.
                Return ITaCommand.ExecuteScalar
            Catch ex As Exception
                Dim sMsg As String = "Error en UtilEscalarMulticlave: " & ex.Message
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If

                Continue Do
            Finally
                If RevisarConexionel Then
                    ITaConnection.Close()
                End If
            End Try
        Loop Until Not Reintentar
        Return Nothing
    End Function

    '**********************************************************************************************************
    '************************ BLOQUE DE FUNCIONES DE ESCALAR **************************************************
    '**********************************************************************************************************
    Public Function EjecutarEscalarString(txtComando As String) As String
        ' Returns "" when the query fails, yields no row or yields NULL. EjecutarEscalar already
        ' reports query errors through the handler, so the Catch here covers conversion failures.
        Return EjecutarEscalarString(txtComando, "")
    End Function

    Private Function EjecutarEscalarString(txtComando As String, ValorSiError As String) As String
        Try
            Dim BDP As Object = EjecutarEscalar(txtComando)

            If BDP Is Nothing OrElse IsDBNull(BDP) Then Return ValorSiError
            Return CStr(BDP)        'No usamos CBDc funciona com un Bdp

        Catch ex As Exception
            Return ValorSiError
        End Try
    End Function
    ''' <summary>
    ''' Example: a result of 2.5 gives 2 and 3.5 gives 4, since CInt rounds halves to the even
    ''' number. NULL, no row or a failed query give 0.
    ''' </summary>
    Public Function EjecutarEscalarInt(txtComando As String) As Integer
        Return EjecutarEscalarInt(txtComando, 0)
    End Function

    Private Function EjecutarEscalarInt(txtComando As String, ValorSiError As Integer) As Integer
        Try
            Dim BDP As Object = EjecutarEscalar(txtComando)

            If BDP Is Nothing OrElse IsDBNull(BDP) Then Return ValorSiError
            Return CInt(BDP)

        Catch ex As Exception
            Return ValorSiError
        End Try
    End Function

    '[19/03/2018] Creada función portable para Decimal
    Public Function EjecutarEscalarDec(txtComando As String, Optional ValorSiError As Decimal = 0) As Decimal
        Try
            Dim BDP As Object = EjecutarEscalar(txtComando)

            ' NULL, no row or a failed query return ValorSiError, which defaults to 0.
            If BDP Is Nothing OrElse IsDBNull(BDP) Then Return ValorSiError
            Return CDec(BDP)

        Catch ex As Exception
            Return ValorSiError
        End Try
    End Function

    ''' <summary>
    ''' Generic form. A value that cannot be converted to T is caught and replaced by ValorSiError,
    ''' as is a NULL or missing result.
    ''' </summary>
    Public Function EjecutarEscalarTipado(Of T)(txtComando As String, ValorSiError As T) As T
        Try
            Dim BDP As Object = EjecutarEscalar(txtComando)

            If BDP Is Nothing OrElse IsDBNull(BDP) Then Return ValorSiError
            Return CType(BDP, T)

        Catch ex As Exception
            Return ValorSiError
        End Try
    End Function

    ''' <summary>
    ''' Dates go through the generic helper, so a NULL result gives ValorSiError.
    ''' </summary>
    Public Function EjecutarEscalarFecha(txtComando As String, ValorSiError As Date) As Date
        Return Me.EjecutarEscalarTipado(Of Date)(txtComando, ValorSiError)
    End Function

    ''' <summary>
    ''' Runs the text and returns the first column of the first row. A SQL NULL comes back as
    ''' DBNull.Value, while both an empty result and a failed query give Nothing; ErrorCodigo tells
    ''' those two apart. Parameters already on the command are sent with it.
    ''' </summary>
    Public Function EjecutarEscalar(txtComando As String) As Object
        Dim RevisarConexionel As Boolean
        Dim Reintentar As Boolean

        mGestorErrores.ErrorInicializar()

        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = txtComando
        ITaCommand.CommandType = CommandType.Text

        zComprobarSiTransaccion(False)   ' [02/03/2012]

        Reintentar = False
        Do
            Try
                If ITaConnection.State = ConnectionState.Closed Then
                    RevisarConexionel = True
                    ITaConnection.Open()
                End If
                Return ITaCommand.ExecuteScalar

            Catch ex As Exception
                Dim sMsg As String = "Error en EjecutarEscalar: " & ex.Message
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If


                Continue Do
            Finally
                If RevisarConexionel Then
                    ITaConnection.Close()
                End If
            End Try
        Loop Until Not Reintentar
        Return Nothing
    End Function

    ''' <summary>
    ''' Like EjecutarEscalar, but params are attached first. They are removed after a successful
    ''' read and again after the final failure, so the same list can be passed to later calls.
    ''' </summary>
    Public Function EjecutarEscalarConParametros(txtComando As String, params As List(Of SqlParameter)) As Object
        Dim RevisarConexionel As Boolean

        Dim Reintentar As Boolean

        mGestorErrores.ErrorInicializar()


        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = txtComando
        ITaCommand.CommandType = CommandType.Text

        ITaCommand.Parameters.Clear()
        ITaCommand.Parameters.AddRange(params.ToArray)

        zComprobarSiTransaccion(False)   ' [02/03/2012]

        Reintentar = False
        Do
            Try
                If ITaConnection.State = ConnectionState.Closed Then
                    RevisarConexionel = True
                    ITaConnection.Open()
                End If

                Dim BDP As Object = ITaCommand.ExecuteScalar

                ITaCommand.Parameters.Clear()

                Return BDP
            Catch ex As Exception
                Dim sMsg As String = "Error en EjecutarEscalar Con Parametros: " & ex.Message
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If


                Continue Do
            Finally
                If RevisarConexionel Then
                    ITaConnection.Close()
                End If
            End Try
        Loop Until Not Reintentar

        ITaCommand.Parameters.Clear()

        Return Nothing
    End Function


    '**********************************************************************************************************
    '************************ BLOQUE DE FUNCIONES DE NonQuery Y Borrar ****************************************
    '**********************************************************************************************************

    Public Function EjecutarNonQuery(ByRef Resultado As Integer, txtComando As String) As Boolean
        '----------------------------------------------------------------------
        'Var Funcion: Ejecuta una consulta ExecuteNonQuery que no devuelve nada
        '----------------------------------------------------------------------			
        Dim RevisarConexionel As Boolean
        ' Resultado receives the rows affected only on success (-1 for statements that report
        ' none); the return value says whether the command ran. On failure, Resultado keeps
        ' whatever the caller passed in.
        Dim Reintentar As Boolean

        mGestorErrores.ErrorInicializar()

        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = txtComando
        ITaCommand.CommandType = CommandType.Text

        zComprobarSiTransaccion(False)   ' [02/03/2012]

        Reintentar = False
        Do
            Try
                If ITaConnection.State = ConnectionState.Closed Then
                    RevisarConexionel = True
                    ITaConnection.Open()
                End If
                Resultado = ITaCommand.ExecuteNonQuery

                Return True
            Catch ex As Exception
                Dim sMsg As String = "Error en EjecutarNonquery: " & ex.Message
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If

                Continue Do
            Finally
                If RevisarConexionel Then
                    ITaConnection.Close()
                End If
            End Try
        Loop Until Not Reintentar
        Return False
    End Function

    ''' <summary>
    ''' Builds and runs a DELETE. Example: Borrar("Lineas", "Cab.Id = 5", "Cabeceras Cab ON Cab.Id =
    ''' Lineas.IdCab") gives DELETE Lineas FROM Lineas INNER JOIN Cabeceras Cab ON Cab.Id =
    ''' Lineas.IdCab WHERE Cab.Id = 5. sInnerJoin is used only together with sWhere; without sWhere,
    ''' every row of the table is deleted.
    ''' </summary>
    Public Function Borrar(Tabla As String, Optional sWhere As String = "", Optional sInnerJoin As String = "") As Boolean
        Dim RevisarConexionel As Boolean
        Dim Reintentar As Boolean
        Dim txtComando As String


        mGestorErrores.ErrorInicializar()

        If sWhere <> "" Then
            If sInnerJoin = "" Then
                txtComando = String.Format("DELETE FROM {0} WHERE {1}", Tabla, sWhere)
            Else
                txtComando = String.Format("DELETE {0} FROM {0} INNER JOIN {1} WHERE {2}", Tabla, sInnerJoin, sWhere)
            End If
        Else
            txtComando = String.Format("DELETE FROM {0}", Tabla)
        End If

        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = txtComando
        ITaCommand.CommandType = CommandType.Text

        zComprobarSiTransaccion(False)   ' [02/03/2012]

        Reintentar = False
        Do
            Try
                If ITaConnection.State = ConnectionState.Closed Then
                    RevisarConexionel = True
                    ITaConnection.Open()
                End If

                ' ExecuteScalar still runs the whole statement, but the row count is not returned.
                ' The method gives only True on success, or False after the last failed attempt.
                ITaCommand.ExecuteScalar()
                Return True
            Catch ex As Exception
                Dim sMsg As String = "Error en Borrar: " & ex.Message
                If Not Reintentar Then
                    If mGestorErrores.GestionarError(ex, sMsg, ITaCommand.CommandText) Then
                        Reintentar = mGestorErrores.ReintentarConsulta
                    End If
                Else
                    Reintentar = False
                    mGestorErrores.GrabarLogEnFichero(ex, "ERROR EN SEGUNDO INTENTO -> " & sMsg, ITaCommand.CommandText)
                End If

                Continue Do
            Finally
                If RevisarConexionel Then
                    ITaConnection.Close()
                End If
            End Try
        Loop Until Not Reintentar
        Return False
    End Function

    '**********************************************************************************************************
    '************************ BLOQUE de funciones de UTILIDADES ***********************************************
    '**********************************************************************************************************
    Public Shared Function DameNumRegistrosTabla(NombreTabla As String) As Decimal
        ' Counts rows through a new adapter on the active connection. A Nothing or non-numeric
        ' result gives 0, and a failure still passes through that adapter's handler first.
        Dim TablaAdapter As New zTableAdapter

        Dim BDP As Object

        BDP = TablaAdapter.UtilEscalar(zTableAdapter.TaCmdUtil.NumRegistros, NombreTabla, "", "", "")
        If BDP Is Nothing Then Return 0
        If Not IsNumeric(BDP) Then Return 0

        Try
            Return CDec(BDP)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    '**********************************************************************************************************
    '************************ BLOQUE DE EVENTOS ASOCIADOS A ACTUALIZACIONES MASIVAS ***************************
    '**********************************************************************************************************
    Private mMostrarMensajesError As Boolean = True
    ''' <summary>
    ''' Total passed with progress events. It is the table's row count for updates and DataTable
    ''' copies, and 0 for fills and table-to-table copies, whose size is not known in advance.
    ''' </summary>
    Private NumRegProcesoMasivo As Integer

    ''' <summary>
    ''' True means failures show a message box; False means they are only logged. The setter creates
    ''' a new handler, discarding the one chosen through ErroresModoWinhandy and any recorded error.
    ''' The getter reports the last assigned value, not which handler the constructor chose.
    ''' </summary>
    Public Property MostrarMensajesError() As Boolean
        Get
            Return mMostrarMensajesError
        End Get
        Set(value As Boolean)
            mMostrarMensajesError = value

            If value Then
                mGestorErrores = New GestorExcepcionesTableAdapterMsgbox
            Else
                mGestorErrores = New GestorExcepcionesTableAdapterSoloFichero
            End If
        End Set
    End Property


    ''' <summary>
    ''' 1 sends rows one at a time, and 0 lets as many rows as possible go in each batch. Above 1,
    ''' the adapter raises RowUpdated once per batch with StatementType.Batch, which the batch
    ''' progress handler relies on.
    ''' </summary>
    Public Property UpdateBatchSize() As Integer
        Get
            Return ITaAdapter.UpdateBatchSize
        End Get
        Set(ByVal value As Integer)
            ITaAdapter.UpdateBatchSize = value
        End Set
    End Property


    ''' <summary>
    ''' Fill with progress reporting. RowChanged is watched during the load so FilasAdd fires every
    ''' IntervaloEventoAddMasivo new rows, with 0 as the total. The command timeout is raised to 600
    ''' seconds and keeps that value for later calls on this adapter.
    ''' </summary>
    Public Function FillMasivo(DataTable As DataTable, sSELECT As String, sFROM As String, Optional sWHERE As String = "",
                               Optional sORDER_BY As String = "", Optional ForzarAllowNull As Boolean = False,
                               Optional ClearBeforeFill As Boolean = True, Optional sGROUP_BY As String = "") As Integer

        If NoActuarSiErroresPrevios AndAlso ErrorCodigo <> 0 Then Return 0

        zClsAplicacion.Memoria.LimpiarAFondo()
        mAdded = 0
        mAddedCount = 0
        TimeOut = 600
        NumRegProcesoMasivo = 0

        DataTable.MinimumCapacity = 500

        ' The handler is removed after Fill, so ordinary fills on the same table raise no progress
        ' events.
        AddHandler DataTable.RowChanged, AddressOf zEvento_DataTable_RowChanged

        Dim r As Integer = Fill(DataTable, sSELECT, sFROM, sWHERE, sORDER_BY, ForzarAllowNull, ClearBeforeFill, sGROUP_BY)

        RemoveHandler DataTable.RowChanged, AddressOf zEvento_DataTable_RowChanged

        zClsAplicacion.Memoria.LimpiarAFondo()

        Return r
    End Function

    ''' <summary>
    ''' Same as FillMasivo, except that the command timeout is left unchanged and the table's
    ''' initial capacity hint is 100 rows instead of 500.
    ''' </summary>
    Public Function FillMasivoConversores(DataTable As DataTable, sSELECT As String, sFROM As String, Optional sWHERE As String = "", Optional sORDER_BY As String = "", Optional ForzarAllowNull As Boolean = False, Optional ClearBeforeFill As Boolean = True, Optional sGROUP_BY As String = "") As Integer

        If NoActuarSiErroresPrevios AndAlso ErrorCodigo <> 0 Then Return 0

        zClsAplicacion.Memoria.LimpiarAFondo()
        mAdded = 0
        mAddedCount = 0
        NumRegProcesoMasivo = 0

        DataTable.MinimumCapacity = 100

        AddHandler DataTable.RowChanged, AddressOf zEvento_DataTable_RowChanged

        Dim r As Integer = Fill(DataTable, sSELECT, sFROM, sWHERE, sORDER_BY, ForzarAllowNull, ClearBeforeFill, sGROUP_BY)

        RemoveHandler DataTable.RowChanged, AddressOf zEvento_DataTable_RowChanged


        zClsAplicacion.Memoria.LimpiarAFondo()

        Return r
    End Function

    ''' <summary>
    ''' Batch update with progress reporting. The batch size is raised to at least 100, and
    ''' RowUpdated reports each batch's RecordsAffected through FilasActualizadas. A call passing
    ''' only the table binds to this overload, since Visual Basic prefers the candidate that needs
    ''' no optional arguments.
    ''' </summary>
    Public Function UpdateMasivo(dataTable As DataTable) As Integer
        Dim r As Integer

        zClsAplicacion.Memoria.LimpiarAFondo()
        mUpdated = 0
        mUpdatedCount = 0
        NumRegProcesoMasivo = dataTable.Rows.Count
        If UpdateBatchSize < 100 Then UpdateBatchSize = 100


        AddHandler ITaAdapter.RowUpdated, AddressOf zEvento_ITaAdapter_RowUpdated
        r = Update(dataTable, "", "")
        RemoveHandler ITaAdapter.RowUpdated, AddressOf zEvento_ITaAdapter_RowUpdated

        zClsAplicacion.Memoria.LimpiarAFondo()

        Return r
    End Function

    ''' <summary>
    ''' Reached when sSELECT or sFROM is passed. Progress comes from RowUpdating, which counts rows
    ''' and raises FilasActualizadas every IntervaloEventoUpdateMasivo rows with the running total.
    ''' </summary>
    Public Function UpdateMasivo(dataTable As DataTable, Optional sSELECT As String = "", Optional sFROM As String = "") As Integer
        Dim r As Integer

        zClsAplicacion.Memoria.LimpiarAFondo()
        mUpdated = 0
        mUpdatedCount = 0
        NumRegProcesoMasivo = dataTable.Rows.Count
        If UpdateBatchSize < 100 Then UpdateBatchSize = 100

        AddHandler ITaAdapter.RowUpdating, AddressOf zEvento_ITaAdapter_RowUpdating
        r = Update(dataTable, sSELECT, sFROM)
        RemoveHandler ITaAdapter.RowUpdating, AddressOf zEvento_ITaAdapter_RowUpdating

        zClsAplicacion.Memoria.LimpiarAFondo()

        Return r
    End Function
    ''' <summary>
    ''' Streams every row of sTablaOrigen from this adapter's connection into TaDestino's connection
    ''' with SqlBulkCopy; batch size and progress notifications both use IntervaloEventoCopyMasivo.
    ''' Failures, including a cancel from FilasCopiadas, are only logged, with no message box or
    ''' retry, and they set ErrorCodigo.
    ''' </summary>
    Public Sub BulkCopy(sTablaOrigen As String, TaDestino As zTableAdapter, Optional sTablaDestino As String = "", Optional sWHERE As String = "", Optional MapeadoColumnas As List(Of String) = Nothing)
        Dim z As SqlBulkCopy = Nothing
        Dim myReader As SqlDataReader = Nothing
        Dim sSQL As String
        Dim RevisarConexionel, RevisarConexionDestino As Boolean

        If sTablaDestino = "" Then sTablaDestino = sTablaOrigen
        NumRegProcesoMasivo = 0

        Try
            '---------- Hacemos la consulta de la tabla origen
            sSQL = "SELECT * FROM " & sTablaOrigen
            ITaCommand.Connection = ITaConnection
            ITaCommand.CommandText = sSQL
            ITaCommand.CommandType = CommandType.Text

            If ITaConnection.State = ConnectionState.Closed Then
                RevisarConexionel = True
                ITaConnection.Open()
            End If

            ' The destination connection is opened only if closed, and Finally closes it only if
            ' it was opened here.
            If TaDestino.Conexion.State = ConnectionState.Closed Then
                RevisarConexionDestino = True
                TaDestino.Conexion.Open()
            End If

            myReader = ITaCommand.ExecuteReader

            '------------ Hacemos la copia masiva
            z = New SqlBulkCopy(TaDestino.Conexion)
            z.BatchSize = Me.IntervaloEventoCopyMasivo
            AddHandler z.SqlRowsCopied, AddressOf zEvento_SqlBulkCopy_SqlRowsCopied
            z.NotifyAfter = Me.IntervaloEventoCopyMasivo

            If Not MapeadoColumnas Is Nothing Then
                'Añadimos el Mapeo.
                For Each elemento As String In MapeadoColumnas
                    ' With mappings, only the listed columns are copied, each to the destination
                    ' column of the same name. Without mappings, SqlBulkCopy matches columns by
                    ' position.
                    z.ColumnMappings.Add(elemento, elemento)
                Next
            End If


            z.DestinationTableName = sTablaDestino
            z.WriteToServer(myReader)
        Catch ex As Exception
            mGestorErrores.GrabarLogEnFichero(ex, "BulkCopy", ITaCommand.CommandText)
        Finally
            If Not z Is Nothing Then
                RemoveHandler z.SqlRowsCopied, AddressOf zEvento_SqlBulkCopy_SqlRowsCopied
            End If

            ' The reader is closed first so the source connection can be closed after it.
            If Not myReader Is Nothing Then
                myReader.Close()
            End If
            If RevisarConexionel Then
                ITaConnection.Close()
            End If
            If RevisarConexionDestino Then
                TaDestino.Conexion.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes an in-memory table into sTablaDestino (by default the table's own name) on this
    ''' adapter's connection, returning at once when there are no rows. No batch size is set, so all
    ''' rows go in one batch, with progress reported every IntervaloEventoCopyMasivo rows. The
    ''' timeout is the custom shared value, or 600 seconds otherwise.
    ''' </summary>
    Public Sub BulkCopy(DT As DataTable, Optional sTablaDestino As String = "", Optional MapeadoColumnas As List(Of String) = Nothing)

        Dim z As SqlBulkCopy = Nothing

        Dim RevisarConexionel As Boolean

        If sTablaDestino = "" Then sTablaDestino = DT.TableName

        NumRegProcesoMasivo = DT.Rows.Count
        If NumRegProcesoMasivo = 0 Then Return

        Try
            If ITaConnection.State = ConnectionState.Closed Then
                RevisarConexionel = True
                ITaConnection.Open()
            End If

            z = New SqlBulkCopy(Conexion())

            AddHandler z.SqlRowsCopied, AddressOf zEvento_SqlBulkCopy_SqlRowsCopied
            z.NotifyAfter = Me.IntervaloEventoCopyMasivo
            If TimeOutPersonalizado Then
                z.BulkCopyTimeout = TimeOutPersonalizadoSegundos
            Else
                z.BulkCopyTimeout = 600
            End If


            If Not MapeadoColumnas Is Nothing Then
                'Añadimos el Mapeo.
                For Each elemento As String In MapeadoColumnas
                    z.ColumnMappings.Add(elemento, elemento)
                Next
            End If


            z.DestinationTableName = sTablaDestino
            z.WriteToServer(DT)
        Catch ex As Exception
            mGestorErrores.GrabarLogEnFichero(ex, "BulckCopy", ITaCommand.CommandText)
        Finally
            If Not z Is Nothing Then
                RemoveHandler z.SqlRowsCopied, AddressOf zEvento_SqlBulkCopy_SqlRowsCopied

            End If

            If RevisarConexionel Then
                ITaConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Each event passes Cancelar by reference. A listener that sets it to True stops the running
    ''' operation in the way each handler below describes.
    ''' </summary>
    Public Event FilasActualizadas(nf As Integer, Total As Integer, ByRef Cancelar As Boolean)

    ''' <summary>
    ''' sError lets a listener report a problem, which is passed to the error handler after the
    ''' event.
    ''' </summary>
    Public Event FilasAdd(nf As Integer, Total As Integer, ByRef Cancelar As Boolean, ByRef sError As String)
    Public Event FilasCopiadas(nf As Long, Total As Long, ByRef Cancelar As Boolean)

    ' [27/10/2020] Creadas nuevas propiedades para poder controlar el número de registros que se procesan.
    Public Shared TimeOutPersonalizado As Boolean
    ''' <summary>
    ''' Read by the constructor and by the DataTable overload of BulkCopy. The value is applied only
    ''' when TimeOutPersonalizado is True.
    ''' </summary>
    Public Shared TimeOutPersonalizadoSegundos As Integer

    ''' <summary>
    ''' Rows between progress events. The first applies to updates (via RowUpdating), the second to
    ''' added rows during FillMasivo, and the third to bulk copies, where it also sets the batch
    ''' size of the table-to-table copy.
    ''' </summary>
    Public Property IntervaloEventoUpdateMasivo As Integer = 100
    Public Property IntervaloEventoAddMasivo As Integer = 1000
    Public Property IntervaloEventoCopyMasivo As Integer = 1000


    ''' <summary>
    ''' Counts only added rows. Example: with an interval of 1000 and 2500 rows loaded, FilasAdd
    ''' fires at 1000 and 2000, with nf equal to those counts. Once an error description is set no
    ''' event is raised, but the counter still resets.
    ''' </summary>
    Private Sub zEvento_DataTable_RowChanged(Sender As Object, e As DataRowChangeEventArgs)
        Dim Stop_mCancelarRevision As Boolean

        If e.Action = DataRowAction.Add Then
            mAdded += 1
            mAddedCount += 1
            If mAdded = IntervaloEventoAddMasivo Then
                Dim sError As String = ""

                If mGestorErrores.ErrorDescripcion = "" Then
                    'Cargamos el evento para el progressBar
                    RaiseEvent FilasAdd(mAddedCount, NumRegProcesoMasivo, Stop_mCancelarRevision, sError)
                    ' Cancel asks the server to stop the running fill command. Any failure it
                    ' causes goes through Fill's normal error handling.
                    If Stop_mCancelarRevision Then ITaCommand.Cancel()
                End If

                mAdded = 0

                zClsAplicacion.Memoria.LimpiarAFondo()

                ' An error text from the listener is passed to the handler with an empty command
                ' text, so it is shown or logged like a query failure.
                If sError <> "" Then
                    mGestorErrores.GestionarError(New Exception(sError), sError, "")
                End If
            End If
        End If
    End Sub

    Private Sub zEvento_ITaAdapter_RowUpdated(sender As Object, e As SqlRowUpdatedEventArgs)
        Dim mCancelarRevision As Boolean

        ' Only batch notifications are reported, so with a batch size of 1 no per-row event
        ' reaches listeners.
        If e.StatementType <> StatementType.Batch Then Exit Sub

        RaiseEvent FilasActualizadas(e.RecordsAffected, NumRegProcesoMasivo, mCancelarRevision)

        mUpdated = 0

        ' DoEvents pumps pending window messages, so a progress display can repaint and a cancel
        ' button can be clicked during the update.
        Application.DoEvents()

        ' Marking the row as failed stops the adapter with an error, which Update hands to the
        ' error handler.
        If mCancelarRevision Then e.Status = UpdateStatus.ErrorsOccurred
    End Sub

    ''' <summary>
    ''' Example: an interval of 100 and 250 rows raise FilasActualizadas at 100 and 200, with that
    ''' running count and a total of 250.
    ''' </summary>
    Private Sub zEvento_ITaAdapter_RowUpdating(sender As Object, e As SqlRowUpdatingEventArgs)
        Dim mCancelarRevision As Boolean

        mUpdated += 1
        mUpdatedCount += 1
        If mUpdated <> IntervaloEventoUpdateMasivo Then Exit Sub

        RaiseEvent FilasActualizadas(mUpdatedCount, NumRegProcesoMasivo, mCancelarRevision)

        mUpdated = 0

        Application.DoEvents()

        If mCancelarRevision Then e.Status = UpdateStatus.ErrorsOccurred
    End Sub

    Private Sub zEvento_SqlBulkCopy_SqlRowsCopied(sender As Object, e As SqlRowsCopiedEventArgs)
        Dim Stop_mCancelarRevision As Boolean


        RaiseEvent FilasCopiadas(e.RowsCopied, NumRegProcesoMasivo, Stop_mCancelarRevision)

        Application.DoEvents()

        ' Abort stops SqlBulkCopy, which then throws; BulkCopy catches and logs that exception.
        If Stop_mCancelarRevision Then e.Abort = True

    End Sub


    '**********************************************************************************************************
    '************************ BLOQUE de funciones de TRANSACCIONALIDAD ****************************************
    '**********************************************************************************************************
    Private Sub zComprobarSiTransaccion(ComprobarCommandBuilder As Boolean)
        ' Hands this adapter and the flag to zTransactionManager before each command runs.
        ' AsignarTransaccion is the member that attaches a transaction to this adapter's commands.
        zTransactionManager.ComprobarSiTransaccion(Me, ComprobarCommandBuilder)
    End Sub

    ''' <summary>
    ''' Attaches Transac to the main command, to any explicit adapter commands and, when asked, to
    ''' the builder's commands. A Nothing transaction is ignored, so one already attached stays.
    ''' </summary>
    Public Sub AsignarTransaccion(Transac As SqlTransaction, ComprobarCommandBuilder As Boolean)
        If Transac Is Nothing Then Return

        If Not ITaCommand Is Nothing Then ITaCommand.Transaction = Transac

        If Not ITaAdapter.InsertCommand Is Nothing Then ITaAdapter.InsertCommand.Transaction = Transac
        If Not ITaAdapter.UpdateCommand Is Nothing Then ITaAdapter.UpdateCommand.Transaction = Transac
        If Not ITaAdapter.DeleteCommand Is Nothing Then ITaAdapter.DeleteCommand.Transaction = Transac

        ' GetInsertCommand and its siblings make the builder generate commands from the current
        ' SELECT. This is therefore requested only from the Update and fill paths, where the
        ' command text is a SELECT; scalar and DELETE text is not meant for the builder.
        If ComprobarCommandBuilder Then
            If Not ITaCommandBuilder.GetInsertCommand Is Nothing Then
                ITaCommandBuilder.GetInsertCommand.Transaction = Transac
            End If
            If Not ITaCommandBuilder.GetUpdateCommand Is Nothing Then
                ITaCommandBuilder.GetUpdateCommand.Transaction = Transac
            End If
            If Not ITaCommandBuilder.GetDeleteCommand Is Nothing Then
                ITaCommandBuilder.GetDeleteCommand.Transaction = Transac
            End If
        End If

    End Sub

    '**********************************************************************************************************
    '************************ BLOQUE de funciones de ACCESO DIRECTO *****************************************
    '**********************************************************************************************************
    Public Function Conexion() As SqlClient.SqlConnection
        Return ITaConnection
    End Function

    Public Function ThreadID() As Integer
        Return mThreadID
    End Function

    ''' <summary>
    ''' Seconds the command may run; 0 means no limit. FillMasivo sets it to 600.
    ''' </summary>
    Public Property TimeOut() As Integer
        Get
            Return ITaCommand.CommandTimeout
        End Get
        Set(value As Integer)
            ITaCommand.CommandTimeout = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the connection if needed and leaves it open; the caller closes the reader and, if
    ''' wanted, the connection through CerrarConexion. Returns Nothing after a failure, which is
    ''' logged without any message or retry.
    ''' </summary>
    Public Function DataReader(txtComando As String) As SqlDataReader
        Dim BDP As SqlDataReader = Nothing

        mGestorErrores.ErrorInicializar()
        ITaCommand.Connection = ITaConnection
        ITaCommand.CommandText = txtComando
        ITaCommand.CommandType = CommandType.Text

        Try
            If ITaConnection.State = ConnectionState.Closed Then ITaConnection.Open()
            BDP = ITaCommand.ExecuteReader
        Catch ex As Exception
            mGestorErrores.GrabarLogEnFichero(ex, "DataReader", ITaCommand.CommandText)
        End Try

        Return BDP
    End Function

#Region " Funciones IDisposable "

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub


    ' Visual Basic agregó este código para implementar correctamente el modelo descartable
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(disposing).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

#Region " GESTION EXCEPCIONES "
    ''' <summary>
    ''' Handler contract: it records the last error code and description, lets each subclass decide
    ''' what the user sees, and tells the calling loop through ReintentarConsulta whether to retry.
    ''' </summary>
    Public MustInherit Class GestorExcepcionesTableAdapterBase
        Private _ErrorCodigo As Integer
        Private _ErrorDescripcion As String

        Public Overridable Sub ErrorInicializar()
            _ErrorDescripcion = ""
            _ErrorCodigo = 0
        End Sub
        ''' <summary>
        ''' onGestionarError runs first, so the user sees the problem before it is written to the
        ''' log. The return value tells the caller to read ReintentarConsulta.
        ''' </summary>
        Public Function GestionarError(ex As Exception, msg As String, CommandText As String) As Boolean
            Dim R As Boolean

            R = onGestionarError(ex, msg, CommandText)

            'Mandamos el Log a fichero.
            GrabarLogEnFichero(ex, msg, CommandText)

            Return R

        End Function
        Public MustOverride ReadOnly Property ReintentarConsulta() As Boolean
        Public MustOverride Function onGestionarError(ex As Exception, msg As String, CommandText As String) As Boolean
        ''' <summary>
        ''' Also the path taken for a second failure, which skips onGestionarError. Records the
        ''' description and code, then appends a block with the time, message, exception, SQL text
        ''' and both stack traces to SQLAdapter.log in the logs folder. If writing fails, the entry
        ''' is dropped.
        ''' </summary>
        Public Sub GrabarLogEnFichero(ex As Exception, MsgMostrado As String, CommandText As String)
            _ErrorDescripcion = ex.Message
            'Si es SQLException ponemos los datos del Error
            '==============================================
            Dim cadena As String = ""
            Dim exb As SqlClient.SqlException = Nothing

            If TypeOf (ex) Is SqlClient.SqlException Then
                exb = CType(ex, SqlClient.SqlException)
                ' ErrorCode is the exception's HRESULT, not SqlException.Number; the server's
                ' error number appears in the logged exception text.
                _ErrorCodigo = exb.ErrorCode
                cadena = String.Format("{0} -> Msg: {1}(ErrorCode:'{7}'){2}SqlException: {3}{2}ComandoSQL: {4}{2}ExStack {5}{2}EnvSTACK: {6}{2}", DateTime.Now, MsgMostrado, vbCrLf & vbCrLf, exb, CommandText, ex.StackTrace, Environment.StackTrace, _ErrorCodigo)
            Else
                cadena = String.Format("{0} -> Msg: {1}{2}Exception: {3}{2}ComandoSQL: {4}{2}ExStack {5}{2}EnvSTACK: {6}{2}", DateTime.Now, MsgMostrado, vbCrLf & vbCrLf, ex.ToString(), CommandText, ex.StackTrace, Environment.StackTrace)
                _ErrorCodigo = 666
            End If

            Try
                My.Computer.FileSystem.WriteAllText(zClsAplicacion.Rutas.Logs & "\SQLAdapter.log", cadena, True)
            Catch ex2 As Exception

            End Try
        End Sub

        Public ReadOnly Property ErrorCodigo() As Integer
            Get
                Return _ErrorCodigo
            End Get
        End Property
        Public ReadOnly Property ErrorDescripcion() As String
            Get
                Return _ErrorDescripcion
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Shows the message as a warning and never offers a retry.
    ''' </summary>
    Public Class GestorExcepcionesTableAdapterMsgbox
        Inherits GestorExcepcionesTableAdapterBase

        Public Overrides ReadOnly Property ReintentarConsulta() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides Function onGestionarError(ex As Exception, msg As String, CommandText As String) As Boolean
            zInterCU.MessageBoxOk(msg, MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)

            Return True
        End Function


    End Class
    ''' <summary>
    ''' Shows nothing; the base class still writes the log.
    ''' </summary>
    Public Class GestorExcepcionesTableAdapterSoloFichero
        Inherits GestorExcepcionesTableAdapterBase

        Public Overrides ReadOnly Property ReintentarConsulta() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides Function onGestionarError(ex As Exception, msg As String, CommandText As String) As Boolean

            Return True
        End Function
    End Class
    ''' <summary>
    ''' Asks the user up to MAXINTENTOS times whether to retry, checking the database connection
    ''' after each Yes; a working connection grants one retry. A No, or three failed checks, end the
    ''' application.
    ''' </summary>
    Public Class GestorExcepcionesTableAdapterConReintentos
        Inherits GestorExcepcionesTableAdapterBase

        Private Const MAXINTENTOS As Integer = 3

        Private mReintentarConsulta As Boolean

        Public Sub New()
            mReintentarConsulta = False
        End Sub
        Public Overrides ReadOnly Property ReintentarConsulta() As Boolean
            Get
                Return mReintentarConsulta
            End Get
        End Property


        Public Overrides Sub ErrorInicializar()
            MyBase.ErrorInicializar()
            mReintentarConsulta = False

        End Sub
        Public Overrides Function onGestionarError(ex As Exception, msg As String, CommandText As String) As Boolean
            Dim sPrefijo As String

            If TypeOf (ex) Is SqlClient.SqlException Then
                sPrefijo = "Error Accediendo a datos."
            Else
                sPrefijo = "Error en respuesta."
            End If

            Using Sp As New SplashEspere2
                Sp.zMostrar()

                ' Example: Yes with the check failing, then Yes with it passing, returns True
                ' after the second prompt, and the query runs once more.
                For c As Integer = 1 To MAXINTENTOS
                    Dim Res As DialogResult = zInterCU.MessageBoxQuestion(String.Format("{0} Intento {1} de {2}. ¿ Quiere reintentar ?", sPrefijo, c, MAXINTENTOS), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)

                    ' A No also leaves the loop and falls through to the shutdown below, just as
                    ' exhausted attempts do.
                    If Res <> DialogResult.Yes Then
                        mReintentarConsulta = False
                        Sp.zOcultar()
                        Exit For
                    End If

                    ' ComprobarConexionBD is given 5000. It tests the active application
                    ' connection, which need not be the one this adapter uses.
                    If zClsAplicacion.ConexionActiva.ConexSql.ComprobarConexionBD(5000) Then
                        mReintentarConsulta = True
                        Sp.zOcultar()
                        Return True
                    End If
                Next
            End Using

            zInterCU.MessageBoxRENVEREL("Error irrecuperable accediendo a datos. Se saldrá de la aplicación", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)

            mReintentarConsulta = False

            Application.DoEvents()

            zClsAplicacion.WCF_Cliente.Finalizar()


            ' ExitThread ends this thread's message loop and Exit closes all forms. Neither stops
            ' the current call, so False is still returned and the caller's loop ends without
            ' retrying.
            Application.ExitThread()

            Application.Exit()

            Return False
        End Function
    End Class
#End Region
End Class
