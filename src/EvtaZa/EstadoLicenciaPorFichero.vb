''' <summary>
''' Reads a per-application license state file from the system drive, decodes it into an array of
''' numbered fields and turns selected fields into license facts for callers. LeerEstado builds the
''' path and reads the text. zDesencriptaEstadoLice splits the text into "code: value" lines, stores
''' codes 1 to 17 and feeds every line through zAddCodigo into the shared buffers. The result is
''' accepted only when the decoded code 0 line equals the decoded verification string built from
''' BufferControl. Both Shared buffers are reset at the start of each parse, so zCadenaVerificacion
''' reflects only the file currently being read.
''' </summary>
Public Class EstadoLicenciaPorFichero
    ''' <summary>
    ''' Collects every parsed line, including code 0, in the same padded format as BufferControl.
    ''' </summary>
    Private Shared Buffer As String = ""
    ''' <summary>
    ''' Starts with the file name and then receives only lines whose code is above 0, so it holds
    ''' the text the verification line is checked against.
    ''' </summary>
    Private Shared BufferControl As String = ""

    ''' <summary>
    ''' Indica si hay una instalacion con licencia para la aplicacion solicitada y si esa licencia es compatible
    ''' </summary>
    ''' <param name="Aplicacion">Codigo de la aplicacion que nos interesa comprobar</param>
    ''' <param name="sInstalacion">Indica que instalacion estamos verificando: Demo o normal</param>
    Public Shared Function CheckInstalacionConModulosLicencia(Aplicacion As String, sInstalacion As String) As String
        Dim nEstado As Integer
        Dim Estado() As String
        Dim sModulosAInstalar As String
        Dim sModulosLicenciados As String

        ' An empty or missing installation kind returns "" before the file is touched.
        If String.IsNullOrEmpty(sInstalacion) Then Return ""

        Estado = LeerEstado(nEstado, BelsaNor.InfoOS.SystemDrive, InstaladorConfig.Marca, Aplicacion)

        If (Estado Is Nothing) Then Return ""

        ' Field 2 must exist and start with "T"; otherwise no licensed installation is reported.
        If (Estado.GetUpperBound(0) < 2) OrElse Not Estado(2).StartsWith("T") Then Return ""

        sModulosAInstalar = ""
        ' Field 9 is read only when the array reaches index 9; a shorter array leaves the module
        ' list empty.
        If Estado.GetUpperBound(0) >= 9 Then sModulosAInstalar = Estado(9)
        If sModulosAInstalar Is Nothing Then sModulosAInstalar = ""

        sModulosLicenciados = "1"
        ' Field 15 defaults to "1" when the array has no slot 15.
        If (Estado.GetUpperBound(0) >= 15) Then sModulosLicenciados = Estado(15)

        Return "" ' NO SE APLICA EN LA NUEVA FILOSOFIA DE LICENCIAS
    End Function

    ''' <summary>
    ''' Returns True as soon as any character of sPatron occurs anywhere in sModulos; for example,
    ''' modules "ABC" with pattern "XB" give True at 'B'. If either string is empty, the result is
    ''' False.
    ''' </summary>
    Private Shared Function IncluyeAlgunModuloDelPatron(sModulos As String, sPatron As String) As Boolean
        If String.IsNullOrEmpty(sModulos) OrElse String.IsNullOrEmpty(sPatron) Then Return False

        For Each c As Char In sPatron
            If sModulos.Contains(c) Then Return True
        Next

        Return False
    End Function

    Public Shared Sub InformacionLicencia(Aplicacion As String, ByRef TengoLicencia As Boolean, ByRef VersionLicencia As String, ByRef FechaLicencia As Date, ByRef LicenciaConMantenimiento As Boolean, ByRef LicenciaConSubscripcion As Boolean)
        Dim Estado() As String
        Dim nEstado As Integer
        Dim Anho As Integer, Mes As Integer, Dia As Integer
        Dim FinMantenimiento As Integer

        ' The outputs are set to their "no license" defaults first, so any early return leaves the
        ' caller with not licensed, an empty version, today's date, and no maintenance or
        ' subscription.
        TengoLicencia = False
        VersionLicencia = ""
        FechaLicencia = Date.Today
        LicenciaConMantenimiento = False
        LicenciaConSubscripcion = False

        Estado = LeerEstado(nEstado, BelsaNor.InfoOS.SystemDrive, InstaladorConfig.Marca, Aplicacion)
        If (Estado Is Nothing) Then Return

        If (Estado.GetUpperBound(0) >= 2) AndAlso Estado(2).StartsWith("T") Then TengoLicencia = True

        ' The version needs both fields 12 and 13 to be non-empty; each part is left-padded to two
        ' digits, so "3" and "7" give "03.07".
        If (Estado.GetUpperBound(0) >= 13) AndAlso (Estado(12) <> "") AndAlso (Estado(13) <> "") Then
            VersionLicencia = Estado(12).PadLeft(2, "0"c) & "." & Estado(13).PadLeft(2, "0"c)
        Else
            VersionLicencia = ""
        End If

        ' Field 14 is read as four year digits, then two month digits, then two day digits, which
        ' are passed to DateSerial; non-numeric text in those positions makes the implicit
        ' conversion to Integer throw, and this Sub does not catch it.
        If (Estado.GetUpperBound(0) >= 14) AndAlso (Estado(14).Trim <> "") AndAlso (Estado(14).Length >= 8) Then
            Anho = Estado(14).Substring(0, 4)
            Mes = Estado(14).Substring(4, 2)
            Dia = Estado(14).Substring(6, 2)
            FechaLicencia = DateSerial(Anho, Mes, Dia)
        End If

        If (Estado.GetUpperBound(0) >= 15) AndAlso (Estado(15).Trim <> "") Then
            ' Field 15 is an integer code: 2, 5 and 7 mean maintenance, and 7 alone also means
            ' subscription; any other value leaves both False. CInt throws on non-numeric text.
            FinMantenimiento = CInt(Estado(15))
            Select Case FinMantenimiento
                Case 2, 5, 7
                    LicenciaConMantenimiento = True
            End Select
            If (FinMantenimiento = 7) Then LicenciaConSubscripcion = True
        End If
    End Sub

    Private Shared Function LeerEstado(ByRef EstadoDeteccion As Integer, Unidad As String, Marca As String, Aplicacion As String) As String()
        ' The value stays 1 when the file is absent or any exception is swallowed by the Catch. It
        ' becomes 0 when the file decodes and verifies, and 2 when the file was read but rejected.
        EstadoDeteccion = 1

        Dim NombreFichero As String = "\EstadoProg.ini"

        ' For example, unit "C:", brand "X" and application "Y" give "C:\X2\Y\EstadoProg.ini"; the
        ' file name already carries its leading backslash, so none is added before it.
        Dim PathFichero As String = String.Format("{0}\{1}2\{2}{3}", Unidad, Marca, Aplicacion, NombreFichero)
        Try
            If Not My.Computer.FileSystem.FileExists(PathFichero) Then Return Nothing

            Dim ContenidoFichero As String = My.Computer.FileSystem.ReadAllText(PathFichero).Trim
            ' The name is passed along with its backslash because it becomes the first line of
            ' BufferControl and so takes part in verification.
            Dim estado() As String = zDesencriptaEstadoLice(NombreFichero, ContenidoFichero)

            If (estado IsNot Nothing) Then
                EstadoDeteccion = 0
                Return estado
            Else
                EstadoDeteccion = 2
                Return Nothing
            End If
        Catch ex As Exception
        End Try

        Return Nothing
    End Function

    Private Shared Function zDesencriptaEstadoLice(NombreFichero As String, ContenidoFichero As String) As String()
        Dim num As String
        Dim sLin() As String

        Dim nCod As Integer
        Dim sCod() As String

        Dim sCodVerificacion As String = ""
        Dim IndAux As Integer

        ' Slots 0 to 17 all start as "", so fields missing from the file read as empty rather than
        ' Nothing. Slot 0 is never filled, because code 0 goes to the verification string instead.
        Dim estado(17) As String

        For IndAux = 0 To estado.GetUpperBound(0)
            estado(IndAux) = ""
        Next

        ' Both shared buffers are reset here, so one parse must finish before another starts, or
        ' lines from different files would mix in them.
        Buffer = ""
        BufferControl = NombreFichero & vbCrLf

        sLin = ContenidoFichero.Split(New String() {vbCrLf}, StringSplitOptions.None)

        ' A file with fewer than 18 lines after splitting on CRLF is rejected outright.
        If (sLin Is Nothing) OrElse (sLin.GetUpperBound(0) < 17) Then
            Return Nothing
        End If

        For Each num In sLin
            sCod = num.Split(New String() {": "}, StringSplitOptions.None)
            ' Only lines that split into exactly two parts on ": " are used; other lines, blank
            ' ones included, are skipped and never enter the buffers.
            If sCod.GetUpperBound(0) <> 1 Then Continue For

            ' CDecRenverel accepts the leading padding spaces that zAddCodigo writes. Code text
            ' that does not parse becomes 0 and is then taken as the verification line.
            nCod = System.Convert.ToInt32(CDecRenverel(sCod(0)))
            zAddCodigo(nCod, sCod(1))

            If (nCod = 0) Then sCodVerificacion = sCod(1)
            ' Codes outside 1 to 17 still reach the buffers but are not stored in the array.
            If (nCod >= 1) AndAlso (nCod <= 17) Then estado(nCod) = sCod(1)
        Next

        sCodVerificacion = zDesEncriptaLinea(sCodVerificacion)

        ' Both sides are compared after decoding because zEncriptaLinea draws random letters and
        ' frame numbers on each call, so two encodings of the same text differ; decoding removes
        ' those and leaves only the encoded characters.
        If (sCodVerificacion <> zDesEncriptaLinea(zCadenaVerificacion())) Then
            Return Nothing
        Else
            Return estado
        End If
    End Function

    Private Shared Sub zAddCodigo(nCod As Integer, Valor As String)
        ' Each line is rebuilt as the code right-aligned in three characters, then ": ", the value
        ' and CRLF; for example, code 5 with value "T" gives "  5: T".
        Buffer &= $"{nCod.ToString.PadLeft(3)}: {Valor}{vbCrLf}"
        If (nCod > 0) Then BufferControl &= $"{nCod.ToString.PadLeft(3)}: {Valor}{vbCrLf}"
    End Sub

    Private Shared Function zCadenaVerificacion() As String
        ' Encodes the current BufferControl, so it reflects only the lines added since the last
        ' reset in zDesencriptaEstadoLice.
        Return zEncriptaLinea(BufferControl)
    End Function

    Private Shared Function zEncriptaLinea(s As String) As String
        Dim parca As String
        Dim i As Integer, k As Integer, n As Integer
        Dim c(4) As String
        Dim Codigo(4) As String
        Dim t() As String
        Dim CodDe() As Integer
        Dim STCodE() As String
        Dim j As Byte, v As Byte, Valor As Byte
        Dim w As Integer
        Dim NuevoCod As Integer
        Dim CodE() As String
        Dim la As Integer
        Dim reto, porre, fin As String
        Dim cara As String, clave As Integer
        Dim CodAux As String
        Dim digito As String, acumulado As String

        Dim Resul As String = ""

        parca = Trim$(s)

        ' Empty or all-space input encodes to "".
        If parca = "" Then Return ""

        ' Four random capital letters and four random three-digit numbers from 256 to 998 are
        ' drawn. These numbers are always above 255, which is how zDesEncriptaLinea tells them
        ' apart from data groups.
        Randomize()
        For i = 1 To 4
            Codigo(i) = Chr(65 + Int(Rnd() * 26))
            c(i) = Trim$(Str(256 + Int(Rnd() * 743)))
            c(i) = Right$("000" & c(i), 3)
        Next i


        n = Len(parca)
        ReDim t(n), CodDe(n), STCodE(n)
        ReDim CodE(n + 4)

        For i = 1 To n
            t(i) = Mid$(parca, i, 1)
            CodDe(i) = Asc(t(i))
        Next i

        For i = 1 To n
            ' Each character code gets its position plus 7 added modulo 256, then is XORed with
            ' (195 + position) mod 256; at position 1, a code of 65 becomes 73, and 73 XOR 196
            ' gives 141.
            CodDe(i) = (CodDe(i) + i + 7) Mod 256
            Valor = CByte(CodDe(i))
            la = (195 + i) Mod 256
            j = la
            Valor = Valor Xor j
            CodDe(i) = Valor
        Next i

        ' The running sum modulo 256 chains each value to all the values before it, so one changed
        ' character alters every later value.
        For i = 2 To n
            CodDe(i) = (CodDe(i) + CodDe(i - 1)) Mod 256
        Next i

        For i = 1 To n
            ' Each value is written as three zero-padded digits; for example, 7 gives "007".
            STCodE(i) = Right$("000" & Trim$(Str(CodDe(i))), 3)
        Next i

        ' Two random frame numbers go before the data and two after, giving n + 4 groups.
        CodE(1) = c(1)
        CodE(2) = c(2)
        For i = 1 To n
            CodE(i + 2) = STCodE(i)
        Next i

        CodE(n + 3) = c(3)
        CodE(n + 4) = c(4)

        NuevoCod = 0
        For i = 1 To n + 4
            ' NuevoCod, the sum of all groups modulo 256, supplies the three key digits.
            NuevoCod = (NuevoCod + Val(CodE(i))) Mod 256
        Next i

        fin = Trim$(Str(NuevoCod))
        fin = Right$("000" & fin, 3)
        reto = Mid$(fin, 1, 1)
        porre = Mid$(fin, 2, 1)
        cara = Mid$(fin, 3, 1)
        For i = 1 To n + 4
            CodAux = CodE(i)
            acumulado = ""
            ' Each digit of every group is shifted by the matching key digit modulo 10; for
            ' example, group "141" with key "059" gives "190".
            For w = 1 To 3
                digito = Mid$(CodE(i), w, 1)
                clave = (Val(digito) + Val(Mid$(fin, w, 1))) Mod 10
                acumulado = acumulado & Trim$(Str(clave))
            Next
            CodE(i) = acumulado
        Next i

        Resul = Codigo(1) & Codigo(2)
        For i = 1 To n + 4
            Resul = Resul & CodE(i)
        Next i

        Resul = Resul & Codigo(3) & Codigo(4)
        ' The layout is key digits two and three, then the letters around the groups, then key
        ' digit one; for a single input character this gives 2 + 2 + 15 + 2 + 1 = 22 characters.
        Resul = porre & cara & Resul & reto

        Return Resul
    End Function

    Private Shared Function zDesEncriptaLinea(s As String) As String
        Dim parca As String
        Dim long1 As Integer, long3 As Integer
        Dim t() As String, t2() As String
        Dim SumDe(), SumE(), SumCodE As Integer
        Dim i As Integer, k As Integer, n As Integer, puntero As Integer
        Dim CodE(), CodEnt() As String
        Dim CodEnt2() As Integer, CodDe2() As Integer, codDe(), SumCodDe As Integer
        Dim la As Integer
        Dim is_cod As Integer, ccar_reto As String, ccad_reto As String, valor_reto As Integer, car_reto As String
        Dim of_une_codigo As Boolean
        Dim j As Byte, d As Byte, v As Byte, r As Byte, w As Byte, nmod As Integer, Valor As Byte
        Dim car As String, tras As Boolean, incluido As Boolean
        Dim n2 As Integer, entero As String, cadena As String
        Dim BITS() As Boolean, s_aux As String

        Dim Resul As String = ""

        parca = Trim$(s)

        long1 = Len(parca)
        ' 22 is the length produced for a one-character input, so anything shorter cannot be an
        ' encoding.
        If long1 < 22 Then Return ""

        ' An encoding of n characters is 3(n + 4) + 7 long, so its length minus 4 is a multiple of
        ' 3.
        If (long1 - 4) Mod 3 <> 0 Then Return ""

        s_aux = ""
        is_cod = 0
        n2 = 0
        For i = 1 To long1
            car = Mid$(parca, i, 1)
            If Asc(car) >= 48 And Asc(car) <= 57 Then
                n2 = n2 + 1
                s_aux = s_aux & car
            End If
            If Asc(car) >= 65 And Asc(car) <= 90 Then is_cod = is_cod + 1
        Next i

        ' Only digits and capital letters are allowed, with exactly four letters; s_aux keeps just
        ' the digits.
        If (n2 + is_cod) <> long1 Then Return ""
        If is_cod <> 4 Then Return ""

        ' The key is rebuilt as the last digit followed by the first two, matching the layout that
        ' zEncriptaLinea writes.
        ccad_reto = Right$(s_aux, 1) & Left$(s_aux, 2)
        parca = Mid$(s_aux, 3, Len(s_aux) - 3)

        long1 = Len(parca)
        long3 = long1 / 3
        ReDim t(long3), t2(long3)
        ReDim CodEnt(long3 - 4)
        ReDim CodDe2(long3 - 4), CodEnt2(long3 - 4)

        For i = 1 To long3
            t(i) = Mid$(parca, (i - 1) * 3 + 1, 3)
        Next i

        For i = 1 To long3
            entero = t(i)
            cadena = ""
            For k = 1 To 3
                car_reto = Mid$(t(i), k, 1)
                ' Undoes the per-digit key shift, adding 10 back when the difference is negative.
                valor_reto = Val(car_reto) - Val(Mid$(ccad_reto, k, 1))
                If valor_reto < 0 Then valor_reto = valor_reto + 10
                cadena = cadena & Trim$(Str(valor_reto))
            Next k
            t2(i) = cadena
        Next i

        SumCodE = 0
        For i = 1 To long3
            SumCodE = (SumCodE + Val(t2(i))) Mod 256
        Next i
        If SumCodE <> Val(ccad_reto) Then
            of_une_codigo = True
        Else
            of_une_codigo = False
        End If

        n = 0
        For i = 1 To long3
            ' Groups above 255 are the random frame numbers and are dropped; data groups always
            ' lie between 0 and 255.
            If Val(t2(i)) <= 255 Then
                n = n + 1
                CodEnt(n) = t2(i)
                CodDe2(n) = Val(CodEnt(n))
                CodEnt2(n) = CodDe2(n)
            End If
        Next i

        ' Differences of consecutive values modulo 256 undo the running sum; index 1 was never
        ' summed and stays as it is.
        For i = 2 To long3 - 4
            valor_reto = CodEnt2(i) - CodEnt2(i - 1)
            If valor_reto < 0 Then valor_reto = valor_reto + 256
            CodDe2(i) = valor_reto
        Next i


        ' Desencriptado 2a parte
        For i = 1 To long3 - 4
            ' This is the same XOR as in encoding, and XOR reverses itself.
            v = CByte(CodDe2(i))
            nmod = (195 + i) Mod 256
            w = CByte(nmod)
            Valor = v Xor w
            CodDe2(i) = Valor
        Next i

        ' Desencriptado 3a parte
        For i = 1 To long3 - 4
            ' Subtracting the position plus 7, modulo 256, undoes the first encoding step and
            ' restores the original character codes.
            nmod = CodDe2(i) - (i + 7)
            If nmod < 0 Then nmod = nmod + 256
            CodDe2(i) = nmod

        Next i

        For i = 1 To long3 - 4
            Resul = Resul & Chr(CodDe2(i))
        Next

        Return Resul
    End Function

    Public Shared Function TryParseRenverel(sNum As String, ByRef Result As Decimal) As Boolean
        Dim DecimalRenverel As String = ""

        If sNum IsNot Nothing AndAlso sNum <> "" Then
            ' Nos curamos en salud y reemplazamos los separadores decimales en funcion de la cultura actual
            DecimalRenverel = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            ' Both "." and "," become the current culture's decimal separator, so "1.5" and "1,5"
            ' parse to the same value under any culture.
            sNum = sNum.Replace(".", DecimalRenverel)
            sNum = sNum.Replace(",", DecimalRenverel)
        End If

        ' Nothing or "" skips the replacement, and Decimal.TryParse then returns False.
        Return Decimal.TryParse(sNum, Result)
    End Function

    Public Shared Function CDecRenverel(sNum As String, Optional ValorSiError As Decimal = 0) As Decimal
        Dim DecimalRenverel As Decimal

        ' Whenever parsing fails, the result is ValorSiError, which is 0 unless the caller
        ' supplies another value.
        If (TryParseRenverel(sNum, DecimalRenverel) = True) Then
            Return DecimalRenverel
        Else
            Return ValorSiError
        End If
    End Function
End Class
