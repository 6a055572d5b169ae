' Builds SQL text fragments: literals for strings, decimals and dates, plus WHERE conditions for
' key equality, OR lists, IN lists and date ranges. ValorToStringSQL picks the literal formatter
' from the runtime type and returns "" to mean null. AmpliarCadenaWHERE relies on that "" to skip
' a condition. Decimals always use a dot separator. The date range helpers build half-open
' intervals that end at the day after the last date. The clamping helpers keep dates between the
' fixed FechaMinima and FechaMaxima bounds.
Option Explicit On
Imports System.Data
Imports System.Globalization

''' <summary>
''' Funciones de utilidad para el uso de operaciones SQL
''' </summary>
Public NotInheritable Class zSQL

    ''' <summary>
    ''' Appends one "column = literal" condition per key pair. Example: starting from "", with
    ''' columns (Empresa, Codigo) and values (1, "A'B"), the result is "Empresa = 1 AND Codigo =
    ''' 'A''B'".
    ''' </summary>
    Public Shared Function AmpliarCadenaWHERE(sWHERE As String, KeyColumns() As DataColumn, KeyValues() As Object, ByRef HayValorNulo As Boolean) As String
        Dim sVAL As String
        Dim nK As Integer

        AmpliarCadenaWHERE = sWHERE
        If KeyColumns Is Nothing OrElse KeyValues Is Nothing Then
            Exit Function
        End If

        ' Only pairs up to the shorter array are used. Arrays of 3 values and 2 columns give nN =
        ' 1, so two conditions. Empty arrays give -1 and add nothing.
        Dim UK As Integer = KeyValues.GetUpperBound(0)
        Dim UC As Integer = KeyColumns.GetUpperBound(0)
        Dim nN As Integer
        If UK <= UC Then
            nN = UK
        Else
            nN = UC
        End If

        For nK = 0 To nN
            sVAL = ValorToStringSQL(KeyValues(nK))
            If sVAL.Length > 0 Then
                If AmpliarCadenaWHERE.Length > 0 Then
                    AmpliarCadenaWHERE &= " AND "
                End If
                AmpliarCadenaWHERE &= KeyColumns(nK).ColumnName & " = " & sVAL
            Else
                ' For a null value, neither an AND nor a condition is appended.
                ' HayValorNulo is never reset here, so callers initialise it.
                HayValorNulo = True
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns "" for Nothing and DBNull. An empty String still yields "''" through Cadena, so it
    ''' is not treated as null.
    ''' </summary>
    Public Shared Function ValorToStringSQL(v As Object) As String
        If v Is Nothing Then
            Return ""
        End If

        If v.GetType Is GetType(DBNull) Then
            Return ""
        End If

        If TypeOf v Is Decimal Then
            Return Numero(CDec(v))
        ElseIf TypeOf v Is String Then
            Return Cadena(CStr(v))
        ElseIf TypeOf v Is DateTime Then
            Return Fecha(CDate(v))
        Else
            Try
                ' Other numeric types use the invariant culture, so the decimal separator is a
                ' dot.
                Return Convert.ToString(v, CultureInfo.InvariantCulture)
            Catch ex As Exception
                Return ""
            End Try
        End If
    End Function


    ''' <summary>
    ''' Nothing or "" becomes the empty literal "''". Otherwise single quotes are doubled and the
    ''' result is wrapped in quotes.
    ''' </summary>
    Public Shared Function Cadena(s As String) As String
        If String.IsNullOrEmpty(s) Then
            Return "''"
        End If

        ' A value that is already a well-formed literal is returned as is, so quoting twice does
        ' not double-escape. "'O''Neil'" stays unchanged. "'a'b'" is not well formed and becomes
        ' "'''a''b'''".
        If s.Length >= 2 AndAlso s.StartsWith("'") AndAlso s.EndsWith("'") AndAlso EsLiteralCadena(s) Then
            Return s
        End If

        s = s.Replace("'", "''")
        Return String.Format("'{0}'", s)
    End Function

    ''' <summary>
    ''' Drops every doubled quote from the interior. Any single quote left means the text is not a
    ''' valid literal. The caller guarantees a length of at least 2.
    ''' </summary>
    Private Shared Function EsLiteralCadena(s As String) As Boolean
        Dim sInterior As String = s.Substring(1, s.Length - 2)
        Return Not sInterior.Replace("''", "").Contains("'")
    End Function

    ''' <summary>
    ''' Decimal.ToString follows the current culture, so a comma separator is turned into a dot:
    ''' "1,5" becomes "1.5".
    ''' </summary>
    Public Shared Function Numero(v As Decimal) As String
        Return v.ToString.Replace(","c, "."c)
    End Function


    ''' <summary>
    ''' An empty array yields "Campo = -1". Otherwise {1, 2} builds " Linea = 1 OR Linea = 2 OR".
    ''' Dropping the last two characters and trimming gives "Linea = 1 OR Linea = 2".
    ''' </summary>
    Public Shared Function CadenaNumerosWhere(Numeros As Decimal(), Optional Campo As String = "Linea") As String
        If Numeros.Length <= 0 Then
            Return String.Format("{0} = -1", Campo)
        End If
        Dim aC As String = ""

        For Each aN In Numeros
            aC &= String.Format(" {0} = {1} OR", Campo, Numero(aN))
        Next

        Return aC.Substring(0, aC.Length - 2).Trim
    End Function

    ''' <summary>
    ''' Same construction as the array overload, taking the Campo value of every row returned by
    ''' Select().
    ''' </summary>
    Public Shared Function CadenaNumerosWhere(Filas As DataTable, Campo As String) As String
        If Filas.Select.Length <= 0 Then
            Return String.Format("{0} = -1", Campo)
        End If
        Dim aC As String = ""

        For Each aF In Filas.Select
            ' Values come from the invariant-culture ToString, not from Numero.
            aC &= String.Format(" {0} = {1} OR", Campo, Convert.ToString(aF.Item(Campo), CultureInfo.InvariantCulture))
        Next

        Return aC.Substring(0, aC.Length - 2).Trim
    End Function

    ''' <summary>
    ''' Quotes each element with Cadena in place, so the caller's array is modified. {"A","B"} gives
    ''' "Codigo IN ('A', 'B')". Unlike CadenaNumerosWhere, an empty input returns "".
    ''' </summary>
    Public Shared Function CadenaNumerosWhereIn(Numeros As String(), Optional Campo As String = "Codigo") As String
        If Numeros.Length <= 0 Then
            Return ""
        End If

        For aI As Integer = 0 To Numeros.Length - 1
            Numeros(aI) = zSQL.Cadena(Numeros(aI))
        Next

        Return String.Format("{0} IN ({1})", Campo, String.Join(", ", Numeros))

    End Function

    Public Shared Function CadenaNumerosWhereIn(Numeros As Decimal(), Optional Campo As String = "Codigo") As String
        If Numeros.Length <= 0 Then
            Return ""
        End If

        ' Decimal values are formatted with Numero.
        Return String.Format("{0} IN ({1})", Campo, String.Join(", ", Array.ConvertAll(Numeros, New Converter(Of Decimal, String)(AddressOf Numero))))
    End Function

    Public Shared Function CadenaNumerosWhereIn(Numeros As Integer(), Optional Campo As String = "Codigo") As String
        If Numeros.Length <= 0 Then
            Return ""
        End If

        Return String.Format("{0} IN ({1})", Campo, String.Join(", ", Numeros))
    End Function

    ''' <summary>
    ''' Keeps only the date part, in a compact format without separators. FechaMem uses dashes
    ''' instead.
    ''' </summary>
    Public Shared Function Fecha(LaFecha As DateTime) As String
        Return "'" & LaFecha.ToString("yyyyMMdd") & "'"
    End Function

    Public Shared Function FechaMem(LaFecha As DateTime) As String
        Return "'" & LaFecha.ToString("yyyy-MM-dd") & "'"
    End Function

    Public Shared Function FechaConHora(LaFecha As DateTime) As String
        Return "'" & LaFecha.ToString("yyyyMMdd HH:mm:ss") & "'"
    End Function
    Public Shared Function FechaConHoraMilisegundos(LaFecha As DateTime) As String
        Return "'" & LaFecha.ToString("yyyyMMdd HH:mm:ss.fff") & "'"
    End Function
    ''' <summary>
    ''' Covers the whole day as a half-open range from its midnight up to, but not including, the
    ''' next midnight. Any time within that day matches.
    ''' </summary>
    Public Shared Function FechaIgual(Variable As String, LaFecha As DateTime) As String
        Return " (" & Variable & " >= " & zSQL.Fecha(LaFecha) & " AND " & Variable & " < " & zSQL.Fecha(LaFecha.AddDays(1)) & ") "
    End Function

    ''' <summary>
    ''' Adding one day to Fechafin makes the end day inclusive while keeping "&lt;".
    ''' </summary>
    Public Shared Function FechaEntre(Variable As String, FechaIni As DateTime, Fechafin As DateTime) As String
        Return " (" & Variable & " >= " & zSQL.Fecha(FechaIni) & " AND " & Variable & " < " & zSQL.Fecha(Fechafin.AddDays(1)) & ") "
    End Function

    ''' <summary>
    ''' The end bound keeps Fechafin's time of day and then adds 24 hours.
    ''' </summary>
    Public Shared Function FechaConHoraEntre(Variable As String, FechaIni As DateTime, Fechafin As DateTime) As String
        Return " (" & Variable & " >= " & zSQL.FechaConHora(FechaIni) & " AND " & Variable & " < " & zSQL.FechaConHora(Fechafin.AddDays(1)) & ") "
    End Function

    ''' <summary>
    ''' The date literal is compared against two columns, inclusive at both ends.
    ''' </summary>
    Public Shared Function IntervaloFechasIncluye(VarIni As String, VarFin As String, LaFecha As DateTime) As String
        Return " (" & Fecha(LaFecha) & " >= " & VarIni & " AND " & Fecha(LaFecha) & " <= " & VarFin & ") "
    End Function

    Public Shared Function FechaMinima() As DateTime
        Return New DateTime(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc)
    End Function


    Public Shared Function FechaMaxima() As DateTime
        Return New DateTime(2100, 1, 1, 0, 0, 0, DateTimeKind.Utc)
    End Function

    ''' <summary>
    ''' Compares in UTC because the bounds are built with UTC kind. Dates outside the range come
    ''' back as the UTC bound itself, while dates inside are returned converted to local time.
    ''' </summary>
    Public Shared Function FechaLocalSegura(FechaIn As DateTime) As DateTime
        Dim FechaUTCIn As DateTime = FechaIn.ToUniversalTime

        If FechaUTCIn <= FechaMinima() Then
            Return FechaMinima()

        ElseIf FechaUTCIn >= FechaMaxima() Then
            Return FechaMaxima()

        Else
            Return FechaIn.ToLocalTime

        End If

    End Function

End Class
