' Reads one table row by row through a forward-only SqlDataReader and offers typed getters by
' column name. Names are checked against the table's INFORMATION_SCHEMA column list, and unknown
' names return default values. When an output DataTable is given, rows the caller adds to it are
' flushed through a second adapter every N reads and once more on finish. The expected order is
' New, InicializaLectura, Leer in a loop with the getters, then FinalizarLectura. A non-empty
' ErrorGrave stops further reads and flushes until the next InicializaLectura.
Option Explicit On
Imports System.Data
Imports System.Data.SqlClient


''' <summary>
''' Clase para lectura de BBDD desde bases de datos del ERP
''' </summary>
Public Class zSQL_DataReader
    Private sTabla As String
    Private sCadConexIn As String
    ''' <summary>
    ''' Adapter for the source connection. It serves both the data reader and the column list.
    ''' </summary>
    Private TaIn As zTableAdapter
    Private R As SqlDataReader
    'Para saber si el nombre de columna es correcto:
    Private DTcolumns As New DataTable

    'Para grabaciones con pocas lineas:
    Private mConSalidaDatos As Boolean
    Private sCadConexOut As String = ""
    Private TaOut As zTableAdapter = Nothing
    ''' <summary>
    ''' Caller-supplied table. This class clears it after every flush, and on each
    ''' InicializaLectura.
    ''' </summary>
    Private DTout As DataTable
    ''' <summary>
    ''' Number of Leer calls between automatic flushes.
    ''' </summary>
    Private nCiclosAntesGrabar As Integer

    ''' <summary>
    ''' nCiclosParcial counts the calls since the last automatic flush and is reset to 0 at each
    ''' one. nCiclosAcumulados counts all calls since InicializaLectura.
    ''' </summary>
    Private nCiclosParcial As Integer
    Private nCiclosAcumulados As Integer

    ''' <summary>
    ''' Holds the last error message. An empty value means no error.
    ''' </summary>
    Public ErrorGrave As String = ""

    ''' <param name="DataTableOut">Si se indica un DT de salida, se activa el modo lectura-grabación. En este caso, los datos se irán acumulando en el DT de salida.</param>
    ''' <param name="CiclosAntesGrabar">Para forzar la grabación de datos en el DT de salida. </param>
    Sub New(CadenaConexionIn As String, Optional DataTableOut As DataTable = Nothing, Optional CiclosAntesGrabar As Integer = 100, Optional CadenaConexionOut As String = "")
        ' Output mode is enabled only when DataTableOut is given. Without it, the out connection
        ' and the cycle count are ignored.
        sCadConexIn = CadenaConexionIn

        TaIn = New zTableAdapter(sCadConexIn)
        TaIn.ReasignarConexionNueva()

        ' COLUMN_NAME becomes the primary key so that zIndiceDeColumna can look names up with
        ' Rows.Find.
        Dim k(0) As DataColumn
        DTcolumns.Columns.Add("COLUMN_NAME", GetType(String))
        DTcolumns.Columns.Add("ORDINAL_POSITION", GetType(Integer))
        k(0) = DTcolumns.Columns("COLUMN_NAME")
        DTcolumns.PrimaryKey = k

        If DataTableOut IsNot Nothing Then
            mConSalidaDatos = True
            sCadConexOut = CadenaConexionOut
            TaOut = New zTableAdapter(sCadConexOut)

            nCiclosAntesGrabar = CiclosAntesGrabar
            DTout = DataTableOut
        End If
    End Sub

    ''' <summary>
    ''' Closes any previous reader and clears the error. It then reloads the column list and, in
    ''' output mode, resets the counters and empties DTout, which drops rows not yet flushed. It
    ''' returns True when a reader was obtained, and on failure stores the message in ErrorGrave.
    ''' </summary>
    Public Function InicializaLectura(Tabla As String, Optional sWHERE As String = "") As Boolean
        sTabla = Tabla

        If R IsNot Nothing Then
            If Not R.IsClosed Then
                R.Close()
            End If
        End If

        ErrorGrave = ""

        zActualizaTablaColumnas()

        If mConSalidaDatos Then
            nCiclosParcial = 0
            nCiclosAcumulados = 0

            DTout.Clear()
            DTout.AcceptChanges()
        End If

        Dim sSQL As String = String.Format("SELECT * FROM {0}", sTabla)
        If sWHERE <> "" Then
            ' sWHERE is appended as given, without the WHERE keyword.
            sSQL &= " WHERE " & sWHERE
        End If

        Try
            R = TaIn.DataReader(sSQL)
            If R IsNot Nothing Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ErrorGrave = ex.Message
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Closes the reader first, then forces a last flush of DTout.
    ''' </summary>
    Public Sub FinalizarLectura()
        If R IsNot Nothing Then
            If Not R.IsClosed Then
                R.Close()
            End If
        End If

        zComprobarGrabacion(True)
    End Sub

    ''' <summary>
    ''' Procedimiento de lectura de la siguiente tupla
    ''' </summary>
    Public Function Leer() As Boolean
        If ErrorGrave <> "" Then
            Return False
        End If

        ' The flush check runs before advancing the reader. With 100 cycles, the 100th call
        ' flushes the rows added while rows 1 to 99 were processed, because the first call happens
        ' before any row exists.
        zComprobarGrabacion(False)

        Try
            Return R.Read
        Catch ex As Exception
            ErrorGrave = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reloads the column names and positions for sTabla from INFORMATION_SCHEMA.COLUMNS, doubling
    ''' quotes in the name.
    ''' </summary>
    Private Sub zActualizaTablaColumnas()
        Dim sWHERE As String = String.Format("TABLE_NAME='{0}'", If(sTabla, "").Replace("'", "''"))
        TaIn.Fill(DTcolumns, "COLUMN_NAME,ORDINAL_POSITION", "INFORMATION_SCHEMA.COLUMNS", sWHERE, "COLUMN_NAME", False, True, "")
    End Sub

    ''' <summary>
    ''' Returns -1 for a name missing from the column list. Each getter then returns its default:
    ''' False, "", 0, or Nothing.
    ''' </summary>
    Private Function zIndiceDeColumna(sCol As String) As Integer
        Dim k(0) As String
        k(0) = sCol
        Dim dR As DataRow = DTcolumns.Rows.Find(k)
        If dR IsNot Nothing Then
            ' The reader ordinal is looked up by name, so it does not depend on ORDINAL_POSITION.
            Return R.GetOrdinal(sCol)
        Else
            Return -1
        End If
    End Function

    Public Function GetBoolean(sCol As String) As Boolean
        Dim nC As Integer = zIndiceDeColumna(sCol)
        If nC < 0 Then Return False

        Return R.GetBoolean(nC)
    End Function

    Public Function GetString(sCol As String) As String
        Dim nC As Integer = zIndiceDeColumna(sCol)
        If nC < 0 Then Return ""

        Return R.GetString(nC)
    End Function

    Public Function GetDecimal(sCol As String) As Decimal
        Dim nC As Integer = zIndiceDeColumna(sCol)
        If nC < 0 Then Return 0

        Return R.GetDecimal(nC)
    End Function

    Public Function GetByte(sCol As String) As Byte
        Dim nC As Integer = zIndiceDeColumna(sCol)
        If nC < 0 Then Return 0

        Return R.GetByte(nC)
    End Function

    Public Function GetByteArray(sCol As String) As Byte()
        Dim nC As Integer = zIndiceDeColumna(sCol)
        If nC < 0 Then Return Nothing

        ' Read through GetValue and cast, since the reader has no typed getter for a whole byte
        ' array.
        Return CType(R.GetValue(nC), Byte())
    End Function


    Public Function GetInteger(sCol As String) As Integer
        Dim nC As Integer = zIndiceDeColumna(sCol)
        If nC < 0 Then Return 0

        Return R.GetInt32(nC)
    End Function

    Public Function GetDateTime(sCol As String) As DateTime
        Dim nC As Integer = zIndiceDeColumna(sCol)
        ' Nothing converts to DateTime.MinValue for this return type.
        If nC < 0 Then Return Nothing

        Return R.GetDateTime(nC)
    End Function

    ''' <summary>
    ''' Runs only in output mode with no error pending. A flush happens when forced, or when the
    ''' partial counter reaches nCiclosAntesGrabar. An error code from TaOut is copied into
    ''' ErrorGrave, which makes later Leer calls return False.
    ''' </summary>
    Private Sub zComprobarGrabacion(ForzarGrabacion As Boolean)
        Dim Grabar As Boolean

        If mConSalidaDatos Then
            If ErrorGrave = "" Then
                nCiclosParcial += 1
                nCiclosAcumulados += 1

                If ForzarGrabacion Then
                    Grabar = True
                ElseIf nCiclosParcial >= nCiclosAntesGrabar Then
                    Grabar = True
                    nCiclosParcial = 0
                End If


                If Grabar Then
                    TaOut.Update(DTout)

                    DTout.Clear()
                    DTout.AcceptChanges()

                    If TaOut.ErrorCodigo <> 0 Then
                        ErrorGrave = TaOut.ErrorDescripcion
                    End If
                End If
            End If
        End If

    End Sub

End Class
