Imports AlvaLio.EnumeracionesVentaWeb

<Serializable()> Public Class ProductosCombinadosObtenerListaRMAs_ParamIn
    Public Property FechaSolicitud_Inicial As Date = Date.Today
    Public Property FechaSolicitud_Final As Date = Date.Today
    Public Property FechaCompletado_Inicial As Date = Date.Today
    Public Property FechaCompletado_Final As Date = Date.Today
    Public Property RMA_Completado As EnumFiltroSiNo = EnumFiltroSiNo.Todos
    Public Property ReferenciaMayorista As String
    ''' <summary>
    ''' Sorting defaults to NumeroRMA in ascending order.
    ''' </summary>
    Public Property CampoOrdenacion As EnumCampoOrdenacion_ProductosCombinadosRMAs = EnumCampoOrdenacion_ProductosCombinadosRMAs.NumeroRMA
    Public Property OrdenarComo As OrderTypeProductosCombinados = OrderTypeProductosCombinados.ASC
    ''' <summary>
    ''' Both paging fields start at -1 rather than a real page number or page size.
    ''' </summary>
    Public Property Pagina As Integer = -1
    Public Property NumeroRegistrosPorPagina As Integer = -1

End Class
