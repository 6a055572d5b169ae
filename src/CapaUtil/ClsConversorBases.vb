''' <summary>
''' Writes a number in base 60 and reads it back (alternative codes of CodigoAlternaivosTYC);
''' written from its callers. The digits are 0-9, A-Z
''' and a-z without the look-alikes O and o, most significant first. A code read with its letters'
''' case swapped (Invertido, as a scanner with caps lock gives it) is swapped back first.
''' </summary>
Public Class ClsConversorBases
    Private Const DIGITOS_BASE60 As String = "0123456789ABCDEFGHIJKLMNPQRSTUVWXYZabcdefghijklmnpqrstuvwxyz"

    Public Shared Function ConvierteABase60(ByVal Numero As Integer) As String
        If Numero < 0 Then Throw New ArgumentOutOfRangeException(NameOf(Numero))
        If Numero = 0 Then Return "0"
        Dim sb As New System.Text.StringBuilder
        Do While Numero > 0
            sb.Insert(0, DIGITOS_BASE60(Numero Mod 60))
            Numero \= 60
        Loop
        Return sb.ToString
    End Function

    Public Shared Function ConvierteDesdeBase60(ByVal Codigo As String, ByVal Invertido As Boolean) As Integer
        If Invertido Then
            Codigo = New String(Codigo.Select(Function(c) If(Char.IsUpper(c), Char.ToLowerInvariant(c), Char.ToUpperInvariant(c))).ToArray)
        End If
        Dim n As Integer = 0
        For Each c As Char In Codigo
            Dim d As Integer = DIGITOS_BASE60.IndexOf(c)
            If d < 0 Then Throw New FormatException(Codigo)
            n = n * 60 + d
        Next
        Return n
    End Function

    ' Digits of the other bases the TPV's codes use: base 64 adds "-" and "_" to 0-9, A-Z and a-z;
    ' base 32 is 0-9 and A-Z without I, L, O and U (read in either case).
    Private Const DIGITOS_BASE64 As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz-_"
    Private Const DIGITOS_BASE32 As String = "0123456789ABCDEFGHJKMNPQRSTVWXYZ"

    Private Shared Function Convierte(ByVal Numero As Integer, ByVal Digitos As String) As String
        If Numero < 0 Then Throw New ArgumentOutOfRangeException(NameOf(Numero))
        If Numero = 0 Then Return "0"
        Dim sb As New System.Text.StringBuilder
        Do While Numero > 0
            sb.Insert(0, Digitos(Numero Mod Digitos.Length))
            Numero \= Digitos.Length
        Loop
        Return sb.ToString
    End Function

    Private Shared Function Lee(ByVal Codigo As String, ByVal Digitos As String) As Integer
        Dim n As Integer = 0
        For Each c As Char In Codigo
            Dim d As Integer = Digitos.IndexOf(c)
            If d < 0 Then Throw New FormatException(Codigo)
            n = n * Digitos.Length + d
        Next
        Return n
    End Function

    Public Shared Function ConvierteABase64(ByVal Numero As Integer) As String
        Return Convierte(Numero, DIGITOS_BASE64)
    End Function

    ''' <summary>
    ''' A number written in base 64; a code read with its letters' case swapped (Invertido) is
    ''' swapped back first.
    ''' </summary>
    Public Shared Function ConvierteDesdeBase64(ByVal Codigo As String, ByVal Invertido As Boolean) As Integer
        If Invertido Then
            Codigo = New String(Codigo.Select(Function(c) If(Char.IsUpper(c), Char.ToLowerInvariant(c), Char.ToUpperInvariant(c))).ToArray)
        End If
        Return Lee(Codigo, DIGITOS_BASE64)
    End Function

    Public Shared Function ConvierteABase32(ByVal Numero As Integer) As String
        Return Convierte(Numero, DIGITOS_BASE32)
    End Function

    ''' <summary>
    ''' A number written in base 32 (letters in either case).
    ''' </summary>
    Public Shared Function ConvierteDesdeBase32(ByVal Codigo As String) As Integer
        Return Lee(Codigo.ToUpperInvariant(), DIGITOS_BASE32)
    End Function
End Class
