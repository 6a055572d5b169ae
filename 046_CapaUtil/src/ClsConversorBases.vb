''' <summary>
''' Writes a number in base 60 and reads it back (alternative codes of CodigoAlternaivosTYC): no
''' file of the first commit holds this class; written from its callers. The digits are 0-9, A-Z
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
End Class
