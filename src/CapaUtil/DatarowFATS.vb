''' <summary>
''' Reads typed values from a bound DataRow whose columns are named "C" followed by a number,
''' converting each to decimal, string, boolean, code, time or date. Enlazar must be called first;
''' every reader looks up column "C" &amp; i on that row, so i = 3 reads column "C3". Most readers
''' catch conversion failures and return a fallback (a caller-supplied value, "" or
''' zSQL.FechaMinima); CampoDecimal and CampoLogico have no Try, so a missing column raises an
''' error.
''' </summary>
Public Class DatarowFATS

    Dim dr As DataRow

    Public Sub New()
    End Sub

    Public Sub Enlazar(ByVal drx As DataRow)
        dr = drx
    End Sub

    Public Function CampoDecimal(ByVal i As Integer, Optional ByVal valorsiError As Decimal = 0) As Decimal

        ' The column lookup and CStr run before zDecimales.CDecRenverel, so a DBNull or missing
        ' column raises here instead of returning valorsiError.
        CampoDecimal = zDecimales.CDecRenverel(CStr(dr("C" & i)), valorsiError)

    End Function

    Public Function CampoString(ByVal i As Integer, Optional ByVal ncar As Integer = 0) As String
        Dim valor As String

        Try
            valor = dr("C" & i)
            ' ncar > 0 truncates, e.g. ncar = 5 on "ABCDEFG" gives "ABCDE"; ncar of 0 or less
            ' returns the whole value; DBNull fails the String assignment and yields "".
            If ncar > 0 Then
                If valor.Length > ncar Then
                    CampoString = valor.Substring(0, ncar)
                Else
                    CampoString = valor
                End If
            Else
                CampoString = dr("C" & i)
            End If
        Catch ex As Exception
            CampoString = ""
        End Try

    End Function

    Public Function CampoLogico(ByVal i As Integer) As Boolean

        ' Only an exact "S" is True; "s", "SI" and DBNull (whose ToString is "") give False.
        If dr("C" & i).ToString = "S" Then CampoLogico = True Else CampoLogico = False

    End Function

    Public Function CampoCodigo(ByVal i As Integer, Optional ByVal valorsiError As Long = 0) As Long

        Try
            CampoCodigo = CLng(dr("C" & i))
        Catch ex As Exception
            CampoCodigo = valorsiError
        End Try

    End Function

    Public Function CampoMinutosaHHMM(ByVal i As Integer) As DateTime
        Dim minutos As Integer, horas As Integer

        Try
            minutos = dr("C" & i)
            ' Integer division splits the total, e.g. 135 gives horas 2 and minutos 15, so 02:15
            ' on 1900-01-01; 1440 or more makes horas ≥ 24, which DateTime rejects, so
            ' zSQL.FechaMinima is returned.
            horas = minutos \ 60
            minutos = minutos - horas * 60
            CampoMinutosaHHMM = New DateTime(1900, 1, 1, horas, minutos, 0)
        Catch ex As Exception
            CampoMinutosaHHMM = zSQL.FechaMinima
        End Try

    End Function

    Public Function CampoMMSS(ByVal i As Integer) As DateTime
        Dim valor() As String = New String() {"0", "0"}

        Try
            ' Expects "mm:ss", e.g. "7:30" gives 00:07:30; text without a colon leaves no
            ' valor(1), and minutes above 59 are rejected, both falling back to zSQL.FechaMinima.
            valor = dr("C" & i).ToString.Split(":"c)
            CampoMMSS = New Date(1900, 1, 1, 0, CInt(valor(0)), CInt(valor(1)))
        Catch ex As Exception
            CampoMMSS = zSQL.FechaMinima
        End Try

    End Function

    Public Function CampoSegundos(ByVal i As Integer) As DateTime

        Try
            ' Only 0 to 59 seconds fit the DateTime constructor; larger values fall back to
            ' zSQL.FechaMinima.
            CampoSegundos = New DateTime(1900, 1, 1, 0, 0, CInt(dr("C" & i)))
        Catch ex As Exception
            CampoSegundos = zSQL.FechaMinima
        End Try

    End Function


    Public Function CampoFecha(ByVal i As Integer, ByVal valorPorDefecto As DateTime) As DateTime
        Dim fecha As DateTime

        Try
            fecha = CDate(dr("C" & i))
            ' Dates outside the zSQL range are treated like unparsable values.
            If fecha < zSQL.FechaMinima() OrElse fecha > zSQL.FechaMaxima() Then
                CampoFecha = valorPorDefecto
            Else
                CampoFecha = fecha
            End If
        Catch ex As Exception
            CampoFecha = valorPorDefecto
        End Try

    End Function

    Public Function CampoFecha(ByVal i As Integer) As DateTime
        Return CampoFecha(i, zSQL.FechaMinima())
    End Function

    Public Function PLU_Maxi(ByVal i As Integer, ByRef descripcion As String, ByRef codigo_maxi As Integer, Optional ByVal valorsiError As Long = 0) As Long
        Dim codigo As String = ""

        Try
            codigo = dr("C" & i).ToString
            ' Codes beginning with "X" hold a 10-character description and a 2-digit code, e.g.
            ' "XCAFE      07" sets descripcion "CAFE", codigo_maxi 7 and returns -1; codes shorter
            ' than 13 characters throw and return valorsiError.
            If Not codigo.StartsWith("X") Then
                PLU_Maxi = CLng(codigo)
            Else
                descripcion = codigo.Substring(1, 10).TrimEnd()
                codigo_maxi = CInt(codigo.Substring(11, 2))
                PLU_Maxi = -1
            End If
        Catch ex As Exception
            PLU_Maxi = valorsiError
        End Try

    End Function

End Class
