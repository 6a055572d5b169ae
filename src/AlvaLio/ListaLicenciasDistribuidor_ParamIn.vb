''' <summary>
''' Filter for listing a distributor's licenses. It has a distributor code, seven boolean flags for
''' license kinds and for maintenance and kit states, and paging values that default to -1.
''' </summary>
Public Class ListaLicenciasDistribuidor_ParamIn

    Public Property CodigoDistribuidor As Long
    Public Property LicenciasNet As Boolean
    Public Property LicenciasCash As Boolean
    Public Property LicenciasLITE As Boolean
    Public Property LicenciasClassic As Boolean
    Public Property LicenciasConMto As Boolean
    Public Property LicenciasConKit As Boolean
    Public Property LicenciasSinNada As Boolean
    Public Property Pagina As Integer = -1
    Public Property NumeroRegistrosPorPagina As Integer = -1

End Class
