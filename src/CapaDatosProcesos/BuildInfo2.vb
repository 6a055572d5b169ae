Imports Traducs.Traducs

''' <summary>
''' Checks of the codes typed in the maintenance screens.
''' </summary>
Public NotInheritable Class BuildInfo2

    ''' <summary>
    ''' "" when Codigo is valid: not empty when Obligatorio, and made of letters and digits only.
    ''' Otherwise the message to show.
    ''' </summary>
    Public Shared Function ValidarCodigo(ByVal Codigo As String, ByVal Obligatorio As Boolean) As String
        Dim Valor As String = If(Codigo, "").Trim()
        If Valor = "" Then Return If(Obligatorio, Traduc(21869), "")
        For Each Caracter As Char In Valor
            If Not Char.IsLetterOrDigit(Caracter) Then Return Traduc(21869)
        Next
        Return ""
    End Function
End Class
