''' <summary>
''' Builds and parses alternative codes made of a fixed prefix followed by the base-60 text of an
''' integer, converted by ClsConversorBases. On bad input the methods return "" or -1 instead of
''' throwing.
''' </summary>
Public Class CodigoAlternaivosTYC

    Private Const ctePrefijoTYC As String = "TyC"
    Private Const ctePrefijoTYCInvertido As String = "tYc"

    Public Shared Function GenerarCodigoTYC(codAlternativoRENVERELTyC As Integer) As String
        Try
            ' Zero yields an empty code, so 0 is never encoded.
            If codAlternativoRENVERELTyC = 0 Then
                Return ""
            End If
            Return ctePrefijoTYC + ClsConversorBases.ConvierteABase60(codAlternativoRENVERELTyC)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Shared Function ExtraerCodigoAlternativoTYC(strCodigoAlternativo As String) As Integer
        Dim bInvertido As Boolean
        Dim sPrefijo As String

        If String.IsNullOrEmpty(strCodigoAlternativo) Then
            Return -1
        End If
        ' A string no longer than the three-character prefix has no digits left to decode.
        If strCodigoAlternativo.Length <= ctePrefijoTYC.Length Then
            Return -1
        End If

        ' The flag chooses which prefix is stripped and is also passed on to the decoder.
        bInvertido = strCodigoAlternativo.StartsWith(ctePrefijoTYCInvertido)
        Try
            If bInvertido Then
                sPrefijo = ctePrefijoTYCInvertido
            Else
                sPrefijo = ctePrefijoTYC
            End If
            If Not strCodigoAlternativo.StartsWith(sPrefijo) Then
                Return -1
            End If
            strCodigoAlternativo = strCodigoAlternativo.Substring(sPrefijo.Length)
            Return ClsConversorBases.ConvierteDesdeBase60(strCodigoAlternativo, bInvertido)
        Catch ex As Exception
            Return -1
        End Try
    End Function

End Class
