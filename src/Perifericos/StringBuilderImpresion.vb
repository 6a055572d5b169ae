' Collects text for a printer and turns it into single-byte codes. AppendTexto passes text through
' a shared 256-entry table that maps accented Latin letters and some symbols to fixed codes or
' plain letters. AppendCaracterControl appends control sequences unchanged.
' DameCadenaBytesImpresion then gives one byte per stored character. The first instance
' constructed builds the table, and all later instances reuse it.
Imports System.Text

Public Class StringBuilderImpresion


    ''' <summary>
    ''' Indexed by a character's Asc code; each entry holds the character to store in its place.
    ''' </summary>
    Private Shared MatrizConversion() As Char
    Private sbImpresion As System.Text.StringBuilder
    Private Shared MatrizInicializada As Boolean = False

    Public Sub New()

        sbImpresion = New StringBuilder()
        ' The table is built once per process, on the first constructor call.
        If Not MatrizInicializada Then
            MatrizInicializada = True
            _GeneraMatrizConversion()
        End If
    End Sub

    ''' <summary>
    ''' Exposes the live buffer; text added through it bypasses the conversion table.
    ''' </summary>
    Public ReadOnly Property StringBuilder() As StringBuilder
        Get
            Return sbImpresion
        End Get
    End Property

    Public ReadOnly Property Length() As Integer
        Get
            Return sbImpresion.Length
        End Get
    End Property

    ''' <summary>
    ''' Text goes through the conversion table; an empty string appends nothing.
    ''' </summary>
    Public Sub AppendTexto(TextoAAnyadir As String)
        sbImpresion.Append(CadenaAANSI(TextoAAnyadir))

    End Sub

    ''' <summary>
    ''' Control sequences skip the table, so their codes reach the printer as given.
    ''' </summary>
    Public Sub AppendCaracterControl(CaracterControlAAnyadir As String)
        sbImpresion.Append(CaracterControlAAnyadir)
    End Sub

    Public Sub AppendCaracterControl(CaracterAAnyadir As Char)
        sbImpresion.Append(CaracterAAnyadir)
    End Sub

    ''' <summary>
    ''' numCopias is the total number of copies: 3 appends the current content twice, and 0 or 1
    ''' leaves it unchanged. Only the content present at the call is repeated.
    ''' </summary>
    Public Sub Copiar(numCopias As Integer)

        Dim cadenaagdp As String = sbImpresion.ToString()
        For i = 1 To numCopias - 1
            sbImpresion.Append(cadenaagdp)
        Next

    End Sub


    Public Sub AppendLine()

        sbImpresion.AppendLine()

    End Sub
    Public Sub BorrarTodo()
        sbImpresion.Remove(0, sbImpresion.Length)
    End Sub
    Public Sub Borrar(IndiceInicial As Integer, Longitud As Integer)
        sbImpresion.Remove(IndiceInicial, Longitud)

    End Sub

    ''' <summary>
    ''' Maps each character through MatrizConversion by its Asc code, which is its code in the
    ''' current ANSI code page; codes outside 0 to 255 use the last entry. Example: ñ is replaced by
    ''' Chr(164), which DameCadenaBytesImpresion later reads back through Asc as byte 164 on a
    ''' single-byte code page.
    ''' </summary>
    Protected Function CadenaAANSI(cadena As String) As Char()

        CadenaAANSI = Nothing

        ' Returning Nothing makes StringBuilder.Append add nothing for empty text.
        If cadena.Length = 0 Then Return Nothing

        Dim pos As Integer
        Dim aCadena As Char()

        aCadena = cadena.ToCharArray()

        Dim parreglo As Integer

        For pos = 0 To aCadena.Length - 1

            parreglo = Asc(aCadena(pos))
            If parreglo < 0 OrElse parreglo > 255 Then parreglo = 255

            Try
                aCadena(pos) = MatrizConversion(parreglo)
            Catch ex As Exception
            End Try

        Next

        CadenaAANSI = aCadena

    End Function

    ''' <summary>
    ''' Produces one byte per stored character from its Asc code, writing codes above 255 as 255. An
    ''' empty buffer gives Nothing rather than an empty array.
    ''' </summary>
    Public Function DameCadenaBytesImpresion() As Byte()
        Dim nLong As Integer = sbImpresion.Length

        If nLong <= 0 Then Return Nothing

        Dim szString2(nLong - 1) As Byte
        Dim n As Integer, nAscii As Integer

        For n = 0 To szString2.GetUpperBound(0)
            nAscii = Asc(sbImpresion(n))
            If nAscii > 255 Then nAscii = 255
            szString2(n) = nAscii
        Next

        Return szString2
    End Function


    ''' <summary>
    ''' Entry i starts as Chr(i) and is replaced by its converted form, so characters the Select
    ''' does not change keep their own code.
    ''' </summary>
    Private Sub _GeneraMatrizConversion()
        ReDim MatrizConversion(255)
        For i = 0 To MatrizConversion.Length - 1
            MatrizConversion(i) = _ConvierteCaracter(Chr(i))
        Next
    End Sub

    ''' <summary>
    ''' Listed accented letters get a fixed single-byte code, and ã, õ and the accented capitals
    ''' fold to the plain letter. Every other character, including the symbols with empty cases, is
    ''' returned unchanged.
    ''' </summary>
    Private Function _ConvierteCaracter(c As Char) As Char

        Select Case c
            Case "á"c
                c = Chr(160)
            Case "â"c
                c = Chr(131)
            Case "ä"c
                c = Chr(132)
            Case "à"c
                c = Chr(133)
            Case "å"c
                c = Chr(134)
            Case "ã"c
                c = "a"c
            Case "é"c
                c = Chr(130)
            Case "ê"c
                c = Chr(136)
            Case "ë"c
                c = Chr(137)
            Case "è"c
                c = Chr(138)
            Case "í"c
                c = Chr(161)
            Case "ï"c
                c = Chr(139)
            Case "î"c
                c = Chr(140)
            Case "ì"c
                c = Chr(141)
            Case "ó"c
                c = Chr(162)
            Case "ô"c
                c = Chr(147)
            Case "ö"c
                c = Chr(148)
            Case "ò"c
                c = Chr(149)
            Case "õ"c
                c = "o"c
            Case "ú"c
                c = Chr(163)
            Case "ü"c
                c = Chr(129)
            Case "û"c
                c = Chr(150)
            Case "ù"c
                c = Chr(151)
            Case "ñ"c
                c = Chr(164)
            Case "Ñ"c
                c = Chr(165)
            Case "Ç"c
                c = Chr(128)
            Case "ç"c
                c = Chr(135)

            Case "ÿ"c
                c = Chr(152)
            Case "¢"c
                c = Chr(155)
            Case "£"c
                c = Chr(156)
            Case "¥"c
                c = Chr(157)

            Case "ª"c
                c = Chr(166)
            Case "º"c
                c = Chr(167)
            Case "¿"c
                c = Chr(168)
            Case "¡"c
                c = Chr(173)
            Case "«"c
                c = Chr(174)
            Case "»"c
                c = Chr(175)
            Case "À"c, "Á"c, "Â"c, "Ã"c, "Ä"c, "Å"c
                c = "A"c
            Case "È"c, "É"c, "Ê"c, "Ë"c
                c = "E"c
            Case "Ì"c, "Í"c, "Î"c, "Ï"c
                c = "I"c
            Case "Ò"c, "Ó"c, "Ô"c, "Õ"c, "Ö"c
                c = "O"c
            Case "Ù"c, "Ú"c, "Û"c, "Ü"c
                c = "U"c
            Case "€"c
                c = Chr(213)
                'Caracteres que no existen en ANSI, vamos a crearlos ahora para que no falle el cálculo de longitud, de momento en blanco
            Case "¤"c
            Case "¦"c
            Case "§"c
            Case "¨"c
            Case "©"c
            Case "¬"c
            Case ChrW(&HAD)
            Case "®"c
            Case "¯"c
            Case "°"c
            Case "±"c
            Case "²"c
            Case "³"c
            Case "´"c
            Case "µ"c
            Case "¶"c
            Case "·"c
            Case "¸"c
            Case "¹"c
            Case "¼"c
            Case "½"c
            Case "¾"c
            Case "Æ"c
            Case "Ð"c
            Case "×"c
            Case "Ø"c
            Case "Ý"c
            Case "Þ"c
            Case "ß"c
            Case "æ"c
            Case "ð"c
            Case "÷"c
            Case "ø"c
            Case "ý"c
            Case "þ"c
        End Select

        Return c
    End Function

End Class
