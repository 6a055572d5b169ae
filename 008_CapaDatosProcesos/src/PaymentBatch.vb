Imports BrabeRo.WebLink_Comandos_InOut

Public Class PaymentBatch

    Private _tenders As List(Of Tender)
    Private _dsDocumentos As CapaDatos.DsDocumentos
    Private _idDocumento As Long

    ''' <summary>
    ''' Maps the listed codes to their negative counterparts. Any other code, including 0 or an
    ''' unknown value, returns -1.
    ''' </summary>
    Friend Shared Function ResolveCode(ByVal codigo As Integer) As Integer
        Select Case codigo
            Case 81
                Return -28
            Case 83
                Return -22
            Case 84
                Return -23
            Case 86
                Return -19
            Case 88
                Return -9
            Case 89
                Return -13
            Case 91
                Return -10
            Case 92
                Return -30
            Case 101
                Return -49
            Case Else
                Return -1
        End Select
    End Function

End Class
