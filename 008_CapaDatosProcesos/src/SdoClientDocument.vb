Public Class SdoClientDocument
    Inherits SalesDocumentBase

    ''' <summary>
    ''' Customer data is held as one typed row of DsClientesSDO.
    ''' </summary>
    Private _clienteRow As CapaDatos.DsClientesSDO.Tpv_ClientesSDRow
End Class
