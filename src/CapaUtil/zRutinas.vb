''' <summary>
''' Groups stateless shared helpers: character and number checks, culture-tolerant decimal parsing,
''' date trimming and interval tests, digit searches over number text, array conversions, discount
''' and VAT arithmetic, a minimal email check, random strings, literal tag extraction, file lookup
''' by write time, fixed-position date strings, OLE colours, Unix and RFC 3339 time, and hex
''' decoding. Integer overloads mostly convert to Decimal and delegate. Bad input usually yields a
''' sentinel result (Nothing, empty string, False, zSQL.FechaMinima, White) rather than an
''' exception.
''' </summary>
Public Class zRutinas

    ''' <summary>
    ''' Null or empty counts as valid; otherwise each character must be a Unicode letter or digit
    ''' (accented letters pass) or a plain space.
    ''' </summary>
    Public Shared Function IsAlternativoValido(ByVal s As String) As Boolean
        If s Is Nothing OrElse s = "" Then Return True

        For i As Integer = 0 To s.Length - 1
            Dim c As Char = s(i)
            If Not Char.IsLetterOrDigit(c) AndAlso c <> " "c Then Return False
        Next i

        Return True
    End Function

    ''' <summary>
    ''' Same scan but also accepting '-' and '.', so "AB-12.3" passes here and fails above.
    ''' </summary>
    Public Shared Function IsAlternativoValido_v31(ByVal s As String) As Boolean
        If s Is Nothing OrElse s = "" Then Return True

        For i As Integer = 0 To s.Length - 1
            Dim c As Char = s(i)
            If Not Char.IsLetterOrDigit(c) AndAlso
                c <> " "c AndAlso c <> "-"c AndAlso c <> "."c Then
                Return False
            End If
        Next i

        Return True
    End Function

#Region "Casting / Parsing"

    ''' <summary>
    ''' Both '.' and ',' become the culture's decimal separator, so with a comma culture "3.5"
    ''' becomes "3,5" and yields 3.5. Thousands separators are then impossible: "1.234,5" ends with
    ''' two decimal separators and TryParse returns False.
    ''' </summary>
    Public Shared Function DecimalTryParse(ByVal s As String, ByRef result As Decimal) As Boolean
        '' Estos son los caracteres separadores de decimales
        Dim SepDecimal As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        '' Reemplazo todos los separadores por el separador decimal
        s = s.Replace(".", SepDecimal)
        s = s.Replace(",", SepDecimal)

        Return Decimal.TryParse(s, result)
    End Function

    ''' <summary>
    ''' Only ASCII '0' to '9' pass; signs, spaces and separators give False, as do null and empty,
    ''' unlike IsAlternativoValido.
    ''' </summary>
    Public Shared Function IsNumericoPuro(ByVal s As String) As Boolean
        If s Is Nothing OrElse s = "" Then Return False

        For i As Integer = 0 To s.Length - 1 Step 1
            Dim c As Char = s(i)
            If Asc(c) < Asc("0") Or Asc(c) > Asc("9") Then
                Return False
            End If
        Next i

        Return True
    End Function

#End Region

#Region "Fechas"

    ''' <summary>
    ''' Overlap test of fa..fb against f1..f2, times included: False only when f1..f2 ends before fa
    ''' or starts after fb, so ranges touching at one instant count.
    ''' </summary>
    Public Shared Function FechaIncluida(ByVal fa As Date, ByVal fb As Date, ByVal f1 As Date, ByVal f2 As Date) As Boolean
        '' Entender: Dato a comprobar entre dos valores
        If (f2 < fa) Or (f1 > fb) Then
            '' Para todos los casos que no cumplen la condicion
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Milliseconds are dropped and the result's Kind is Unspecified.
    ''' </summary>
    Public Shared Function FechaSinHora(ByVal f As Date) As Date
        Return New Date(f.Year(), f.Month(), f.Day())
    End Function

#End Region

#Region "Functions 'Contains...'"

    ''' <summary>
    ''' Text search on the current-culture string, not arithmetic: 1234 contains 23, and 12.5
    ''' contains 5.
    ''' </summary>
    Public Shared Function ContainsNumero(ByVal Cifra As Decimal, ByVal NumeroBuscado As Integer) As Boolean
        Return Cifra.ToString.Contains(NumeroBuscado.ToString())
    End Function
    Public Shared Function ContainsNumero(ByVal Cifra As Integer, ByVal NumeroBuscado As Integer) As Boolean
        Return ContainsNumero(New Decimal(Cifra), NumeroBuscado)
    End Function

    Public Shared Function ContainsAlgunNumero(ByVal Numeros As String, ByVal NumerosBuscados As Integer) As Boolean
        Return ContainsAlgunNumero(Numeros, New Decimal(NumerosBuscados))
    End Function
    ''' <summary>
    ''' True when any single character of the searched number's text occurs in Numeros: "135" with
    ''' 42 gives False, with 52 True via '5'.
    ''' </summary>
    Public Shared Function ContainsAlgunNumero(ByVal Numeros As String, ByVal NumerosBuscados As Decimal) As Boolean
        For Each Numero As Char In NumerosBuscados.ToString().ToCharArray()
            If Numeros.Contains(Numero) Then Return True
        Next

        Return False
    End Function
    ''' <summary>
    ''' Strips every character of Excepto's text from the searched text first: 123 except 2 leaves
    ''' "13", so "3" gives True. An empty remainder, or one that does not parse as Integer, gives
    ''' False without searching.
    ''' </summary>
    Public Shared Function ContainsAlgunNumero(ByVal Numeros As String, ByVal NumerosBuscados As Decimal, ByVal Excepto As Decimal) As Boolean
        Dim s As String = NumerosBuscados.ToString()
        For Each Numero As Char In Excepto.ToString().ToCharArray()
            s = s.Replace(Numero, "")
        Next
        If s.Length <= 0 Then
            Return False
        Else
            Dim Resul As Integer
            If Integer.TryParse(s, Resul) Then
                For Each Numero As Char In s
                    If Numeros.Contains(Numero) Then Return True
                Next
                Return False
            Else
                Return False
            End If
        End If
    End Function
    Public Shared Function ContainsAlgunNumero(ByVal Numeros As String, ByVal NumerosBuscados As Integer, ByVal Excepto As Integer) As Boolean
        Return ContainsAlgunNumero(Numeros, New Decimal(NumerosBuscados), New Decimal(Excepto))
    End Function

#End Region

#Region "Conversiones"

    ''' <summary>
    ''' Null or empty input gives Nothing, not an empty array, in this and the List overloads.
    ''' </summary>
    Public Shared Function ToStringArray(ByVal Matriz As Integer()) As String()
        Return If(Matriz Is Nothing OrElse Matriz.Length <= 0, Nothing, Array.ConvertAll(Matriz, AddressOf IntegerToString))
    End Function
    Public Shared Function ToStringArray(ByVal Matriz As Decimal()) As String()
        Return If(Matriz Is Nothing OrElse Matriz.Length <= 0, Nothing, Array.ConvertAll(Matriz, AddressOf DecimalToString))
    End Function

    Public Shared Function ToStringArray(ByVal Lista As List(Of Integer)) As String()
        Return If(Lista Is Nothing OrElse Lista.Count <= 0, Nothing, Lista.ConvertAll(Of String)(AddressOf IntegerToString).ToArray())
    End Function
    Public Shared Function ToStringArray(ByVal Lista As List(Of Decimal)) As String()
        Return If(Lista Is Nothing OrElse Lista.Count <= 0, Nothing, Lista.ConvertAll(Of String)(AddressOf DecimalToString).ToArray())
    End Function

    ''' <summary>
    ''' ByRef is needed because ReDim replaces the caller's array; Nothing starts a one-element
    ''' array. Each call copies the whole array, so n appends cost about n squared copies.
    ''' </summary>
    Public Shared Sub AnyadirAlArray(ByRef arr As String(), ByVal item As String)
        If arr Is Nothing Then
            ReDim arr(0)
        Else
            ReDim Preserve arr(arr.Length)
        End If

        arr(arr.Length - 1) = item
    End Sub

    Public Shared Function IntegerToString(ByVal i As Integer) As String
        Return i.ToString()
    End Function
    Public Shared Function DecimalToString(ByVal d As Decimal) As String
        Return d.ToString()
    End Function

#End Region

#Region "Strings"

    ''' <summary>
    ''' Null becomes empty and a negative Length returns the input. ("abc", 5, True) gives "abc  ";
    ''' ("abcdef", 3) gives "abc".
    ''' </summary>
    Public Shared Function Left(ByVal Cadena As String, ByVal Length As Integer, Optional ByVal PadRight As Boolean = False) As String
        If Cadena Is Nothing Then Cadena = ""
        If Length < 0 Then Return Cadena
        If Cadena.Length = Length Then Return Cadena
        Cadena = Cadena.Substring(0, Math.Min(Cadena.Length, Length))
        If PadRight Then Cadena = Cadena.PadRight(Length)
        Return Cadena
    End Function
    ''' <summary>
    ''' ("abcdef", 3) gives "def"; a shorter string is returned whole unless PadLeft adds leading
    ''' spaces, ("ab", 4, True) giving "  ab".
    ''' </summary>
    Public Shared Function Right(ByVal Cadena As String, ByVal Length As Integer, Optional ByVal PadLeft As Boolean = False) As String
        If Cadena Is Nothing Then Cadena = ""
        If Length < 0 Then Return Cadena
        If Cadena.Length = Length Then Return Cadena
        If Cadena.Length > Length Then Cadena = Cadena.Substring(Cadena.Length - Length, Length)
        If PadLeft Then Cadena = Cadena.PadLeft(Length)
        Return Cadena
    End Function

    ''' <summary>
    ''' Moves the time of day onto the date of zSQL.FechaMinima() so times compare regardless of
    ''' day. Milliseconds are always dropped; SinSegundos also zeroes seconds, 10:15:42 becoming
    ''' 10:15:00.
    ''' </summary>
    Public Shared Function Hora(ByVal Fecha As Date, Optional ByVal SinSegundos As Boolean = False) As Date
        Dim FechaMin As Date = zSQL.FechaMinima()
        If SinSegundos Then Fecha = Fecha.AddSeconds(-Fecha.Second)
        Return New Date(FechaMin.Year, FechaMin.Month, FechaMin.Day, Fecha.Hour, Fecha.Minute, Fecha.Second)
    End Function

#End Region

#Region "Matemáticas"

    ''' <summary>
    ''' Rounds up to a multiple: 7 with 5 gives 1.4, raised to 2, result 10. Int floors, so -7 with
    ''' 5 gives -5; exact multiples and a zero Multiplo return Numero.
    ''' </summary>
    Public Shared Function Redondeo(ByVal Numero As Decimal, ByVal Multiplo As Decimal) As Decimal
        If Multiplo = 0 Then Return Numero

        Dim d As Decimal = Numero / Multiplo
        If d <> Int(d) Then d = Int(d) + 1

        Return d * Multiplo
    End Function

    ''' <summary>
    ''' Equivalent single percentage of two successive discounts: 10 and 20 give 10 + 20 - 2 = 28.
    ''' </summary>
    Public Shared Function SumaDeDescuentos(ByVal Dto1 As Decimal, ByVal Dto2 As Decimal) As Decimal
        Return Dto1 + Dto2 - (Dto1 * Dto2 / 100)
    End Function
    ''' <summary>
    ''' Folds from 0, neutral since SumaDeDescuentos(0, x) is x: 10, 20, 50 give 28, then 28 + 50 -
    ''' 14 = 64.
    ''' </summary>
    Public Shared Function SumaDeDescuentos(ParamArray Dtos As Decimal()) As Decimal
        Select Case Dtos.Length
            Case 0 : Return 0
            Case 1 : Return Dtos(0)
            Case 2 : Return SumaDeDescuentos(Dtos(0), Dtos(1))
            Case Else
                Dim d As Decimal = 0
                For Each dto As Decimal In Dtos : d = SumaDeDescuentos(d, dto) : Next
                Return d
        End Select
    End Function

    ''' <summary>
    ''' True adds VAT, False removes it: 100 at 21 gives 121, and 121 gives back 100, matching
    ''' IvaAnyadir and IvaQuitar.
    ''' </summary>
    Public Shared Function IvaCambiarIncluidoAnyadido(ByVal Importe As Decimal, ByVal PctIva As Decimal, ByVal Incluido As Boolean) As Decimal
        If Incluido Then
            Return Importe * (100 + PctIva) / 100
        Else
            Return Importe / ((100 + PctIva) / 100)
        End If
    End Function

    Public Shared Function IvaAnyadir(ByVal ImporteBase As Decimal, ByVal PctIva As Decimal) As Decimal
        Return ImporteBase * (100 + PctIva) / 100
    End Function

    Public Shared Function IvaQuitar(ByVal ImporteconIVA As Decimal, ByVal PctIva As Decimal) As Decimal
        Return ImporteconIVA / ((100 + PctIva) / 100)
    End Function

    ''' <summary>
    ''' Other percentages keep (100 - PctDto)% of Importe: 80 at 15 gives 68; above 100 gives a
    ''' negative amount.
    ''' </summary>
    Public Shared Function AplicarDescuento(ByVal Importe As Decimal, ByVal PctDto As Decimal) As Decimal
        Select Case PctDto
            Case 0 : Return Importe
            Case 100 : Return 0
            Case 50 : Return Importe / 2
            Case Else : Return Importe * ((100 - PctDto) / 100)
        End Select
    End Function

    ''' <summary>
    ''' With FechasSinHoras, Fecha and FechaIni drop to midnight and FechaFin moves to 23:59:59, so
    ''' the test works by day; otherwise full times, milliseconds included, are compared. The flags
    ''' choose inclusive or strict comparison at each end.
    ''' </summary>
    Public Shared Function FechaEnItervalo(ByVal Fecha As Date, ByVal FechaIni As Date, ByVal FechaFin As Date, Optional ByVal FechasSinHoras As Boolean = True, Optional ByVal IncluidaIni As Boolean = True, Optional ByVal IncluidaFin As Boolean = True) As Boolean
        If FechasSinHoras Then
            Fecha = New Date(Fecha.Year, Fecha.Month, Fecha.Day, 0, 0, 0)
            FechaIni = New Date(FechaIni.Year, FechaIni.Month, FechaIni.Day, 0, 0, 0)
            FechaFin = New Date(FechaFin.Year, FechaFin.Month, FechaFin.Day, 23, 59, 59)
        End If
        If IncluidaIni AndAlso IncluidaFin Then
            Return (Fecha >= FechaIni AndAlso Fecha <= FechaFin)
        ElseIf IncluidaIni AndAlso Not IncluidaFin Then
            Return (Fecha >= FechaIni AndAlso Fecha < FechaFin)
        ElseIf Not IncluidaIni AndAlso IncluidaFin Then
            Return (Fecha > FechaIni AndAlso Fecha <= FechaFin)
        Else
            Return (Fecha > FechaIni AndAlso Fecha < FechaFin)
        End If
    End Function

    Public Shared Function Min(ByVal Num1 As Decimal, ByVal Num2 As Decimal, ByVal Num3 As Decimal) As Decimal
        Return Math.Min(Num1, Math.Min(Num2, Num3))
    End Function
    ''' <summary>
    ''' Empty input returns 0; from four values on, the loop seeds with the first element and
    ''' revisits it harmlessly. Max below has the same shape.
    ''' </summary>
    Public Shared Function Min(ParamArray Nums As Decimal()) As Decimal
        Select Case Nums.Length
            Case 0 : Return 0
            Case 1 : Return Nums(0)
            Case 2 : Return Math.Min(Nums(0), Nums(1))
            Case 3 : Return Min(Nums(0), Nums(1), Nums(2))
            Case Else
                Dim d As Decimal = Nums(0)
                For Each num As Decimal In Nums : d = Math.Min(d, num) : Next
                Return d
        End Select
    End Function
    Public Shared Function Max(ByVal Num1 As Decimal, ByVal Num2 As Decimal, ByVal Num3 As Decimal) As Decimal
        Return Math.Max(Num1, Math.Max(Num2, Num3))
    End Function
    Public Shared Function Max(ParamArray Nums As Decimal()) As Decimal
        Select Case Nums.Length
            Case 0 : Return 0
            Case 1 : Return Nums(0)
            Case 2 : Return Math.Max(Nums(0), Nums(1))
            Case 3 : Return Max(Nums(0), Nums(1), Nums(2))
            Case Else
                Dim d As Decimal = Nums(0)
                For Each num As Decimal In Nums : d = Math.Max(d, num) : Next
                Return d
        End Select
    End Function

    ''' <summary>
    ''' Passes a Decimal copy to the ParamArray Max, so an empty list gives 0 and the result
    ''' converts back exactly.
    ''' </summary>
    Public Shared Function Max(ByVal Lista As List(Of Integer)) As Integer
        Dim Numeros_Int As Integer() = Lista.ToArray()
        Dim Numeros_Decimal(Numeros_Int.Length - 1) As Decimal
        For i As Integer = 0 To Numeros_Int.Length - 1
            Numeros_Decimal(i) = Numeros_Int(i)
        Next i
        Return Max(Numeros_Decimal)
    End Function

    ''' <summary>
    ''' One list is returned as the same instance, unsorted with any duplicates. Two or more give a
    ''' new ascending list without duplicates: {3,1} and {1,2} give {1,2,3}.
    ''' </summary>
    Public Shared Function ListasEnUna(ParamArray Listas As List(Of Decimal)()) As List(Of Decimal)
        Select Case Listas.Length
            Case 0 : Return New List(Of Decimal)
            Case 1 : Return Listas(0)
            Case Else
                Dim ListaResul As New List(Of Decimal)
                For Each ListaActual As List(Of Decimal) In Listas
                    For Each num As Decimal In ListaActual
                        If Not ListaResul.Contains(num) Then ListaResul.Add(num)
                    Next
                Next
                ListaResul.Sort()
                Return ListaResul
        End Select
    End Function

#End Region

#Region "Validaciones"

    Public Shared Function EmailValido(ByVal Email As String) As Boolean
        Dim i_Arroba As Integer = Email.IndexOf("@"c)
        If i_Arroba <= 0 Then
            '' Es => Arroba situada al principio o no hay
            Return False
        End If

        Dim i_Punto As Integer = Email.IndexOf("."c, i_Arroba)
        If (i_Punto < 0) OrElse i_Punto = (i_Arroba + 1) OrElse i_Punto = (Email.Length() - 1) Then
            '' No hay punto
            '' O el punto va despues del arroba
            '' O el punto es el ultimo caracter
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Blank entries are skipped, so an all-blank list is valid; the first invalid trimmed entry
    ''' returns False.
    ''' </summary>
    Public Shared Function EmailValido(ParamArray Email As String()) As Boolean
        Dim PrevEmail As String
        For Each e As String In Email
            PrevEmail = e.Trim()
            If PrevEmail <> "" Then
                If Not EmailValido(e.Trim()) Then
                    Return False
                End If
            End If
        Next
        Return True
    End Function

#End Region

#Region "Generador de cadenas aleatorias alfanuméricas"

    ''' <summary>
    ''' Orders the bounds, clamps the lower to 0 and draws a length in l..u: for 3 and 5, 3*Rnd + 3
    ''' lies in [3,6), truncating to 3, 4 or 5.
    ''' </summary>
    Public Shared Function CadenaAleatoriaLongitudAleatoria(ByVal LenMin As Integer, ByVal LenMax As Integer) As String
        Dim l, u As Integer
        If LenMin <= LenMax Then
            u = LenMax : l = LenMin
        Else
            u = LenMin : l = LenMax
        End If
        l = Math.Max(l, 0)
        Return CadenaAleatoria(Int((u - l + 1) * Rnd() + l))
    End Function
    ''' <summary>
    ''' Randomize reseeds from the system timer; each pass picks index Int(Rnd * count), in
    ''' 0..count-1, and appends the character with that code. Len of 0 or less gives "".
    ''' </summary>
    Public Shared Function CadenaAleatoria(ByVal Len As Integer) As String
        Dim CadenaResul As String = ""
        Randomize()
        Dim bArr As Byte() = {48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90, 97, 98, 99, 100, 101, 102, _
                            103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122}
        Dim indice As Integer
        For i As Integer = 1 To Len
            indice = Int(Rnd() * bArr.Length)
            CadenaResul = CadenaResul & Chr(bArr(indice)).ToString
        Next
        Return CadenaResul
    End Function

#End Region

#Region "XML"

    ''' <summary>
    ''' Literal text search, not XML parsing: first exact "&lt;Tag&gt;" (attributes prevent a match)
    ''' up to the next "&lt;/Tag&gt;", inner markup kept. Tag "a" in
    ''' "&lt;x&gt;&lt;a&gt;1&lt;/a&gt;&lt;/x&gt;" gives "1"; anything missing gives "".
    ''' </summary>
    Public Shared Function XmlContenidoDelTag(ByVal Tag As String, ByVal Xml As String) As String
        If Tag.Trim() = "" Then Return ""

        Const TagInicial As String = "<{0}>"
        Dim TagIni As String = String.Format(TagInicial, Tag)
        Const TagFinal As String = "</{0}>"
        Dim TagFin As String = String.Format(TagFinal, Tag)

        If Not Xml.Contains(TagIni) Then Return ""
        Xml = Xml.Substring(Xml.IndexOf(TagIni) + TagIni.Length)

        If Not Xml.Contains(TagFin) Then Return ""
        Return Xml.Substring(0, Xml.IndexOf(TagFin))
    End Function

    ''' <summary>
    ''' PosEncontrada is the absolute index of the matched "&lt;Tag&gt;"; call again with
    ''' PosEncontrada + 1 for the next, since PosEncontrada itself refinds it.
    ''' "&lt;a&gt;1&lt;/a&gt;&lt;a&gt;2&lt;/a&gt;": Posicion 0 gives 0 and "1", Posicion 1 gives 8
    ''' and "2". On failure PosEncontrada is Posicion.
    ''' </summary>
    Public Shared Function XmlContenidoDeUnTagRepetido( _
ByVal Tag As String, ByVal Xml As String, ByVal Posicion As Integer, ByRef ContenidoDelTag As String, ByRef PosEncontrada As Integer) As Boolean
        If Tag.Trim() = "" Then Return False

        Const TagInicial As String = "<{0}>"
        Dim TagIni As String = String.Format(TagInicial, Tag)
        Const TagFinal As String = "</{0}>"
        Dim TagFin As String = String.Format(TagFinal, Tag)

        Dim s As String = Xml.Substring(Posicion)

        If s.Contains(TagIni) Then
            Dim i_TagIni As Integer = s.IndexOf(TagIni)
            s = s.Substring(i_TagIni + TagIni.Length)

            If s.Contains(TagFin) Then
                PosEncontrada = Posicion + i_TagIni
                ContenidoDelTag = s.Substring(0, s.IndexOf(TagFin))
                Return True
            End If
        End If

        PosEncontrada = Posicion
        ContenidoDelTag = ""
        Return False
    End Function

#End Region

#Region "Directorios"

    ''' <summary>
    ''' Picks by LastWriteTime, newest or oldest; GetFileSystemInfos also returns subdirectories. A
    ''' missing directory or no match returns "" with a translated message in CadErr, which is
    ''' cleared first.
    ''' </summary>
    Public Shared Function PrimerFicheroDelDirectorioPorFechaDeCreacion( _
        ByVal Directorio As String, ByVal Patron As String, ByRef CadErr As String, Optional ByVal ElMasReciente As Boolean = True _
    ) As String
        CadErr = ""

        '' Obtengo los archivos del directorio especificado con ese patrón
        Dim di As New System.IO.DirectoryInfo(Directorio)
        If di.Exists = False Then
            CadErr = String.Format(Traducs.Traducs.Traduc(19358), Directorio)
            Return ""
        End If
        Dim fsi As System.IO.FileSystemInfo() = di.GetFileSystemInfos(Patron)

        '' No se ha encontrado ningún archivo que coincida => Retorno cadena vacía
        If fsi.Length = 0 Then
            If Patron.Trim() = "" Then
                CadErr = String.Format(Traducs.Traducs.Traduc(19359), Directorio)
            Else
                CadErr = String.Format(Traducs.Traducs.Traduc(19360), Patron, Directorio)
            End If
            Return ""
        End If

        '' Ordeno por fecha de última modificación
        Array.Sort(fsi, Function(a As System.IO.FileSystemInfo, b As System.IO.FileSystemInfo) a.LastWriteTime.CompareTo(b.LastWriteTime))
        ' Equal times keep no guaranteed order.
        If ElMasReciente Then Array.Reverse(fsi)

        '' Retorno la ruta completa del primer archivo
        Return fsi(0).FullName
    End Function

#End Region

#Region "Fechas para BBDD y otros"

    ''' <summary>
    ''' Day at 0-1, month 2-3, year 4-7, extra characters ignored; short, non-numeric or impossible
    ''' input returns zSQL.FechaMinima().
    ''' </summary>
    Public Shared Function DateFromStringDDMMYYYY(ByVal s As String) As Date
        Try
            Return New Date(CInt(s.Substring(4, 4)), CInt(s.Substring(2, 2)), CInt(s.Substring(0, 2)))
        Catch ex As Exception
            Return zSQL.FechaMinima()
        End Try
    End Function
    Public Shared Function DateFromStringYYYYMMDD(ByVal s As String) As Date
        Try
            Return New Date(CInt(s.Substring(0, 4)), CInt(s.Substring(4, 2)), CInt(s.Substring(6, 2)))
        Catch ex As Exception
            Return zSQL.FechaMinima()
        End Try
    End Function

    ''' <summary>
    ''' Each part is parsed and printed with two digits or more, so " 7" becomes "07"; the date is
    ''' not validated, so month 13 passes.
    ''' </summary>
    Public Shared Function DateToShortStringFromStringDDMMYYYY(ByVal s As String) As String
        Try
            Dim DD As String = CInt(s.Substring(0, 2)).ToString("00")
            Dim MM As String = CInt(s.Substring(2, 2)).ToString("00")
            Dim YYYY As String = CInt(s.Substring(4, 4)).ToString("00")
            Return String.Format("{0}/{1}/{2}", DD, MM, YYYY)
        Catch ex As Exception
            ' Here '/' stands for the current culture's date separator.
            Return zSQL.FechaMinima().ToString("dd/MM/yyyy")
        End Try
    End Function
    ''' <summary>
    ''' Parts are copied as text without validation, each defaulting only when the string is too
    ''' short: six characters keep year and month but get day "01".
    ''' </summary>
    Public Shared Function DateToShortStringFromStringYYYYMMDD(ByVal s As String) As String
        Dim DD As String = "01"
        Dim MM As String = "01"
        Dim YYYY As String = "1900"
        Try
            DD = s.Substring(6, 2)
        Catch ex As Exception

        End Try
        Try
            MM = s.Substring(4, 2)
        Catch ex As Exception

        End Try
        Try
            YYYY = s.Substring(0, 4)
        Catch ex As Exception

        End Try
        Return String.Format("{0}/{1}/{2}", DD, MM, YYYY)
    End Function

    Public Shared Function NombreDelMes(ByVal n As Integer) As String
        Select Case n
            Case 1 : Return Traducs.Traducs.Traduc(6572) '' Enero
            Case 2 : Return Traducs.Traducs.Traduc(6573) '' Febrero
            Case 3 : Return Traducs.Traducs.Traduc(6574) '' Marzo
            Case 4 : Return Traducs.Traducs.Traduc(6575) '' Abril
            Case 5 : Return Traducs.Traducs.Traduc(6576) '' Mayo
            Case 6 : Return Traducs.Traducs.Traduc(6577) '' Junio
            Case 7 : Return Traducs.Traducs.Traduc(6578) '' Julio
            Case 8 : Return Traducs.Traducs.Traduc(6579) '' Agosto
            Case 9 : Return Traducs.Traducs.Traduc(6580) '' Septiembre
            Case 10 : Return Traducs.Traducs.Traduc(6581) '' Octubre
            Case 11 : Return Traducs.Traducs.Traduc(6582) '' Noviembre
            Case 12 : Return Traducs.Traducs.Traduc(6583) '' Diciembre
            Case Else : Return ""
        End Select
    End Function

#End Region

#Region "Color"
    ''' <summary>
    ''' Negative gives Transparent; FromOle reads red from the low byte, then green and blue, and an
    ''' exception gives White.
    ''' </summary>
    Public Shared Function DameColor(ByVal campoBD As Integer) As System.Drawing.Color
        Dim coquadaRexno As Drawing.Color
        Try

            If campoBD < 0 Then
                coquadaRexno = Color.Transparent
            Else
                coquadaRexno = System.Drawing.ColorTranslator.FromOle(campoBD)
            End If

        Catch ex As Exception
            coquadaRexno = Color.White
        End Try
        Return coquadaRexno
    End Function
#End Region

#Region "RFC3339"

    ''' <summary>
    ''' DateTime subtraction ignores Kind, so fh is not converted to UTC; a day after the epoch
    ''' gives 86400, earlier values are negative.
    ''' </summary>
    Public Shared Function FechaToUnix(ByVal fh As Date) As Double
        Return (fh - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
    End Function
    Public Shared Function FechaToUnix(ByVal fecha As Date, ByVal hora As Date) As Double
        Return FechaToUnix(New Date(fecha.Year, fecha.Month, fecha.Day, hora.Hour, hora.Minute, hora.Second, hora.Millisecond))
    End Function

    ''' <summary>
    ''' Local mode converts to local time when needed and appends the local offset, ending like
    ''' T10:15:00+01:00.
    ''' </summary>
    Public Shared Function FechaToRFC3339(ByVal fh As Date) As String
        Return System.Xml.XmlConvert.ToString(fh, System.Xml.XmlDateTimeSerializationMode.Local)
    End Function
    Public Shared Function FechaToRFC3339(ByVal fecha As Date, ByVal hora As Date) As String
        Return FechaToRFC3339(New Date(fecha.Year, fecha.Month, fecha.Day, hora.Hour, hora.Minute, hora.Second, hora.Millisecond))
    End Function

#End Region

#Region "HexToAsc"


    ''' <summary>Convierte una cadenaASCII expresada en HEX (sin 0x) en una cadena de caracteres ASCII normal</summary>
    ''' <param name="cadenaHex">Cadena HEX </param><returns></returns>
    Public Shared Function HexToText(ByVal cadenaHex As String) As String
        ' An odd-length input loses its last character: "414" is read as "41".
        If cadenaHex.Length Mod 2 <> 0 Then
            cadenaHex = cadenaHex.Substring(0, cadenaHex.Length - 1)
        End If
        Dim sTexto As String = ""
        ' A non-hex pair makes Convert.ToInt32 throw FormatException; "4142" gives codes 65 and
        ' 66, and codes above 127 go through the ANSI code page.
        For iCar As Int32 = 0 To cadenaHex.Length - 2 Step 2
            Dim iTexto As Int32 = Convert.ToInt32(cadenaHex.Substring(iCar, 2), 16)
            sTexto &= Chr(iTexto)
        Next
        Return sTexto
    End Function

#End Region

#Region "URI"

    Public Shared Function EsUriValida(ByVal sUri As String, Optional ByVal soloHttpHttps As Boolean = False) As Boolean
        Dim result As Uri = Nothing
        If soloHttpHttps Then Return Uri.TryCreate(sUri, UriKind.Absolute, result) AndAlso (result.Scheme = Uri.UriSchemeHttp OrElse result.Scheme = Uri.UriSchemeHttps)
        Return Uri.TryCreate(sUri, UriKind.Absolute, result)
    End Function

#End Region

End Class
