''' <summary>
''' Serializable result of the document listing: an error message, a total count, the current page
''' of items, and a PDF held as a string.
''' </summary>
<Serializable>
Public Class ListaDocumentosDistribuidor_ParamOut

    Public Property MensajeError As String
    Public Property NumeroTotalDocumentos As Long
    Public Property DocumentosPaginados As New List(Of ListaDocumentosItem)
    ''' <summary>
    ''' The content format of this string is set by the code that fills it.
    ''' </summary>
    Public Property DocumentoPDF As String

End Class

<Serializable>
Public Class ListaDocumentosItem
    Public Property SerieDocumento As String
    Public Property NumeroDocumento As Integer
    Public Property FechaDocumento As DateTime
    Public Property ImporteBase As Decimal
    Public Property ImporteIva As Decimal
    Public Property TotalFactura As Decimal
End Class
