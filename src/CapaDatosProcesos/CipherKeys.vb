Public Class CipherKeys

    ''' <summary>
    ''' ReadOnly fixes only the array reference; its bytes can still be changed.
    ''' </summary>
    Private Shared ReadOnly _key As Byte()

    ''' <summary>
    ''' The self-invoicing page's address for a ticket. No file names that page (an outside web
    ''' service) nor sets the key, so there is none: the ticket prints without it.
    ''' </summary>
    Public Shared Function ObtenerUrlAutofactura(Serie As String, Numero As Integer) As String
        Return String.Empty
    End Function

End Class
