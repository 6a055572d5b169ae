''' <summary>
''' Text helpers of the back office's search boxes.
''' </summary>
Public Module CapString

    ''' <summary>
    ''' The digits of the text, in order ("C-0012 " gives "0012").
    ''' </summary>
    Public Function SacarNumerosCadena(ByVal Texto As String) As String
        Return New String(Texto.Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function

End Module
