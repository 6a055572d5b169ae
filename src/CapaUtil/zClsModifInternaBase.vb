''' <summary>
''' Reads extension command files from the zClsAplicacion.Rutas.Ampliaciones folder and converts
''' their lines to typed values. Each zLeerComando variant loads the whole file, splits it on CRLF
''' and hands back lines, returning False when the file is missing or empty. The zComando helpers
''' then turn a single line into a bool, number, string or date with a fallback. Shared fields hold
''' a test-build flag with its label and extension report text, which InicializarBase resets.
''' </summary>
Public Class zClsModifInternaBase


    Public Shared EsVersionHomologacion As Boolean

    Protected Shared ReportAmpliaciones As String = ""
    Public Shared LabelVersionHomologacion As String = "VERSIÓN BETA DE PRUEBAS. PROHIBIDA SU VENTA."

    Protected Shared Sub InicializarBase()

        ReportAmpliaciones = ""

    End Sub

    ''' <summary>
    ''' The caller sizes sParametos to the number of lines wanted, and the array is filled in place.
    ''' Blank lines are dropped before counting, so a file with 3 non-empty lines and a 5-slot array
    ''' returns False. Only CRLF separates lines, so a file using bare LF comes back as one line.
    ''' </summary>
    Public Shared Function zLeerComando(sNombreFichero As String, sParametos() As String) As Boolean

        Dim sRutaYnombre As String
        Dim sLineas() As String

        sRutaYnombre = zClsAplicacion.Rutas.Ampliaciones & "\" & sNombreFichero

        If (My.Computer.FileSystem.FileExists(sRutaYnombre) = False) Then
            Return False
        End If

        Dim sTexto As String = My.Computer.FileSystem.ReadAllText(sRutaYnombre)

        If (String.IsNullOrEmpty(sTexto)) Then
            Return False
        End If

        sLineas = sTexto.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

        If (sLineas.GetUpperBound(0) < sParametos.GetUpperBound(0)) Then
            Return False
        End If

        'Recupera la cantidad de parametros que quiera el usuario
        For indice As Integer = 0 To sParametos.GetUpperBound(0)

            sParametos(indice) = sLineas(indice)

        Next

        Return True

    End Function


    Public Shared Function zLeerComando2(sNombreFichero As String, ByRef sParametos() As String) As Boolean

        Dim sRutaYnombre As String
        Dim sLineas() As String

        sRutaYnombre = zClsAplicacion.Rutas.Ampliaciones & "\" & sNombreFichero

        If (My.Computer.FileSystem.FileExists(sRutaYnombre) = False) Then
            Return False
        End If

        Dim sTexto As String = My.Computer.FileSystem.ReadAllText(sRutaYnombre)

        If (String.IsNullOrEmpty(sTexto)) Then
            Return False
        End If

        sLineas = sTexto.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

        ' A Nothing array is sized to every non-empty line of the file.
        If sParametos Is Nothing Then
            ReDim sParametos(sLineas.Length - 1)
        End If

        If (sLineas.GetUpperBound(0) < sParametos.GetUpperBound(0)) Then
            Return False
        End If

        'Recupera la cantidad de parametros que quiera el usuario
        For indice As Integer = 0 To sParametos.GetUpperBound(0)

            sParametos(indice) = sLineas(indice)

        Next

        Return True

    End Function

    ''' <summary>
    ''' With EliminarLineasVacias False, blank lines are kept, and a trailing CRLF yields a final
    ''' empty element.
    ''' </summary>
    Public Shared Function zLeerComandoVariable(sNombreFichero As String, ByRef sParametros() As String, Optional EliminarLineasVacias As Boolean = True) As Boolean

        Dim sRutaYnombre As String
        Dim sLineas() As String

        sRutaYnombre = zClsAplicacion.Rutas.Ampliaciones & "\" & sNombreFichero

        If (My.Computer.FileSystem.FileExists(sRutaYnombre) = False) Then
            Return False
        End If

        Dim sTexto As String = My.Computer.FileSystem.ReadAllText(sRutaYnombre)

        If (String.IsNullOrEmpty(sTexto)) Then
            Return False
        End If

        If EliminarLineasVacias Then
            sLineas = sTexto.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Else
            sLineas = sTexto.Split(New String() {vbCrLf}, StringSplitOptions.None)
        End If


        sParametros = sLineas

        Return True

    End Function
    Public Shared Function zComandoBool(s As String) As Boolean

        ' Only "S" or "s" gives True; there is no trim, so " S" gives False, and Nothing throws
        ' NullReferenceException.
        If s.ToUpper = "S" Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Shared Function zComandoDecimal(s As String) As [Decimal]

        Return zDecimales.CDecRenverel(s, 0)

    End Function

    Public Shared Function zComandoInteger(s As String) As Integer

        ' Convert.ToInt32 rounds halves to even, so 2.5 becomes 2, and it throws OverflowException
        ' outside the Integer range.
        Return Convert.ToInt32(zDecimales.CDecRenverel(s, 0))


    End Function

    Public Shared Function zComandoString(s As String) As String

        If s Is Nothing Then Return ""

        Return s.Trim

    End Function

    Public Shared Function zComandoStringNoVacio(s As String, CadenaVacio As String) As String

        If s Is Nothing Then Return ""

        ' The comparison happens before trimming, so padded text that would equal CadenaVacio
        ' after trimming is still returned.
        If s = CadenaVacio Then Return ""

        Return s.Trim

    End Function

    Public Shared Function zComandoDate(s As String) As Date

        Dim Fecha As Date

        Fecha = zSQL.FechaMinima()
        ' TryParse sets Fecha to Date.MinValue on failure, so the fallback is assigned again.
        ' Parsing uses the current culture.
        If Not Date.TryParse(s, Fecha) Then Fecha = zSQL.FechaMinima()

        Return Fecha

    End Function

    Public Shared Function zComandoDate2(s As String, fechaSiError As Date) As Date

        Dim Fecha As Date

        Fecha = fechaSiError
        If Not Date.TryParse(s, Fecha) Then Fecha = fechaSiError

        Return Fecha

    End Function


End Class
