Imports AlvaLio.EnumeracionesVentaWeb

<Serializable()> Public Class ProductosCombinadosObtenerContratos_ParamIn
    Public Property NumeroContrato As Long = 0
    ''' <summary>
    ''' All four date bounds default to today, not to an open range, so a caller wanting other dates
    ''' must set them.
    ''' </summary>
    Public Property FechaCreacion_Inicial As Date = Date.Today
    Public Property FechaCreacion_Final As Date = Date.Today
    Public Property FechaEnvio_Inicial As Date = Date.Today
    Public Property FechaEnvio_Final As Date = Date.Today
    ''' <summary>
    ''' Permite filtrar los contratos en función a si están validados o no.
    ''' </summary>
    Public Property ContratoValidado As EnumFiltroSiNo = EnumFiltroSiNo.Todos
    ''' <summary>
    ''' Permite filtrar los contratos en función a si se pueden validar o no.
    ''' </summary>
    Public Property ContratoSePuedeValidar As EnumFiltroSiNo = EnumFiltroSiNo.Todos
    Public Property CampoOrdenacion As EnumCampoOrdenacion_ProductosCombinados = EnumCampoOrdenacion_ProductosCombinados.NumeroContrato
    Public Property OrdenarComo As OrderTypeProductosCombinados = OrderTypeProductosCombinados.ASC
    ''' <summary>
    ''' Pagina and NumeroRegistrosPorPagina both default to -1 rather than to a page number or size.
    ''' </summary>
    Public Property Pagina As Integer = -1
    Public Property NumeroRegistrosPorPagina As Integer = -1
    Public Property Anulado As EnumFiltroSiNo = EnumFiltroSiNo.Todos
    Public Property Bloqueado As EnumFiltroSiNo = EnumFiltroSiNo.Todos
    ''' <summary>
    ''' CodigoDistribuidor has no initializer and starts at 0, like NumeroContrato.
    ''' </summary>
    Public Property CodigoDistribuidor As Long
    Public Property Observaciones_NombreLocal As String
    Public Property ReferenciaMayorista As String
End Class
