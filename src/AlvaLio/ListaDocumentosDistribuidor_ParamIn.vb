''' <summary>
''' Serializable filter for a distributor's document list. It holds a date range, a series and
''' number, a sort field and direction, paging values, and distributor and client codes. The date
''' range defaults to today only.
''' </summary>
<Serializable>
Public Class ListaDocumentosDistribuidor_ParamIn

    Public Property FechaDocumentoInicial As Date = Date.Today
    Public Property FechaDocumentoFinal As Date = Date.Today
    Public Property SerieDocumento As String = ""
    Public Property NumeroDocumento As Long = 0
    ''' <summary>
    ''' Without other settings, results sort ascending by document number.
    ''' </summary>
    Public Property CampoOrdenacion As EnumeracionesVentaWeb.EnumCampoOrdenacion_ListaDocumentos = EnumeracionesVentaWeb.EnumCampoOrdenacion_ListaDocumentos.NumeroDocumento
    Public Property OrdenarComo As EnumeracionesVentaWeb.OrderTypeListaDocumentos = EnumeracionesVentaWeb.OrderTypeListaDocumentos.ASC
    Public Property Pagina As Integer = -1
    Public Property NumeroRegistrosPorPagina As Integer = -1
    Public Property CodigoDistribuidor As Long
    Public Property CodigoClienteGestion As Long

End Class
