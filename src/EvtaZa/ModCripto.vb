''' <summary>
''' Holds a module-level line decoder that checks the shape of an encoded string, rebuilds the key
''' from its outer digits, drops the random frame groups, and reverses the running sum, XOR and
''' offset steps to return the text, or "" for malformed input. Inside EstadoLicenciaPorFichero,
''' unqualified calls resolve to that class's own private decoder of the same name, which follows
''' identical steps.
''' </summary>
Module ModCripto
    ' Para que sea más dificil de hackearlo y no podamos desempaquetarlo muchos, conviene no tenerlo junto al resto de temas
    Friend Function zDesEncriptaLinea(s As String) As String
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
        ' Input shorter than 22 characters, or whose length minus 4 is not a multiple of 3, is
        ' rejected with "".
        If long1 < 22 Then Return ""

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

        If (n2 + is_cod) <> long1 Then Return ""
        ' Only input made of digits and exactly four capital letters is accepted.
        If is_cod <> 4 Then Return ""

        ' The key is the last digit followed by the first two digits; the digits in between form
        ' the three-digit groups.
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
            ' Only groups up to 255 are kept as data; larger groups are frame numbers.
            If Val(t2(i)) <= 255 Then
                n = n + 1
                CodEnt(n) = t2(i)
                CodDe2(n) = Val(CodEnt(n))
                CodEnt2(n) = CodDe2(n)
            End If
        Next i

        ' Consecutive differences modulo 256 undo the running sum; the first value is left
        ' unchanged.
        For i = 2 To long3 - 4
            valor_reto = CodEnt2(i) - CodEnt2(i - 1)
            If valor_reto < 0 Then valor_reto = valor_reto + 256
            CodDe2(i) = valor_reto
        Next i


        ' Desencriptado 2ª parte
        For i = 1 To long3 - 4
            v = CByte(CodDe2(i))
            nmod = (195 + i) Mod 256
            w = CByte(nmod)
            Valor = v Xor w
            CodDe2(i) = Valor
        Next i

        ' Desencriptado 3ª parte
        For i = 1 To long3 - 4
            ' For example, a value of 141 at position 1 becomes 73 after the XOR with 196, then 65
            ' after subtracting 8.
            nmod = CodDe2(i) - (i + 7)
            If nmod < 0 Then nmod = nmod + 256
            CodDe2(i) = nmod

        Next i

        For i = 1 To long3 - 4
            Resul = Resul & Chr(CodDe2(i))
        Next

        Return Resul
    End Function

End Module
