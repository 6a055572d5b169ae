Public Class JalterixCustomerDocument
    Inherits SalesDocumentBase

    ''' <summary>
    ''' Customer data is held as one typed row of DsJalterix.
    ''' </summary>
    Private _clienteRow As CapaDatos.DsJalterix.ClienteRow
End Class
