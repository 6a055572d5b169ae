Public Class ResponseParser
    ''' <summary>
    ''' Shared, so one value is held for the whole class, not per instance.
    ''' </summary>
    Private Shared _instance As ResponseParser
    Private _parsedCount As Integer
    Private _position As Integer
    Private _separators As Char()
    Private _buffer As String
    Private _statusPattern As System.Text.RegularExpressions.Regex
    Private _linePattern As System.Text.RegularExpressions.Regex

    ''' <summary>
    ''' The one shared instance, created on first use.
    ''' </summary>
    Public Shared Function Instancia() As ResponseParser
        If _instance Is Nothing Then _instance = New ResponseParser
        Return _instance
    End Function

    ''' <summary>
    ''' Printer number of one character of an auxiliary-printers text: "1" to "9" are 1 to 9, and
    ''' "A" to "Z" go on from 10. Any other character is 0.
    ''' </summary>
    Public Function CodigoImpresora(ByVal pImpresora As Char) As Integer
        Dim fLetra As Char = Char.ToUpperInvariant(pImpresora)
        If fLetra >= "1"c AndAlso fLetra <= "9"c Then Return AscW(fLetra) - AscW("0"c)
        If fLetra >= "A"c AndAlso fLetra <= "Z"c Then Return AscW(fLetra) - AscW("A"c) + 10
        Return 0
    End Function

    ''' <summary>
    ''' An auxiliary-printers text is valid when every character names a printer and none repeats.
    ''' An empty text is valid.
    ''' </summary>
    Public Function ImpresoraValida(ByVal pImpresoras As String) As Boolean
        If pImpresoras Is Nothing Then Return True
        Dim fVistas As New List(Of Integer)
        For Each fImpresora As Char In pImpresoras.Trim()
            Dim fCodigo As Integer = CodigoImpresora(fImpresora)
            If fCodigo = 0 OrElse fVistas.Contains(fCodigo) Then Return False
            fVistas.Add(fCodigo)
        Next
        Return True
    End Function

    ''' <summary>
    ''' The same printers, each once, in the order they first appear.
    ''' </summary>
    Public Function QuitarRepetidos(ByVal pImpresoras As System.Text.StringBuilder) As System.Text.StringBuilder
        Dim fResultado As New System.Text.StringBuilder
        For Each fImpresora As Char In pImpresoras.ToString()
            If fResultado.ToString().IndexOf(fImpresora) < 0 Then fResultado.Append(fImpresora)
        Next
        Return fResultado
    End Function

End Class
