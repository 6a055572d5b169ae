' Carries the sorting and paging request for listing combined-product articles. With no changes it
' asks for ascending order by the TipoProducto field.
Imports AlvaLio.EnumeracionesVentaWeb

Public Class ProductosCombinadosListaArticulosModificar_ParamIn

    ''' <summary>
    ''' Sorting defaults to TipoProducto in ascending order, so a caller that sets nothing still
    ''' gets a defined order.
    ''' </summary>
    Private _CampoOrdenacion As EnumeracionesVentaWeb.EnumCampoOrdenacion_ProductosCombinadosArticulos = EnumeracionesVentaWeb.EnumCampoOrdenacion_ProductosCombinadosArticulos.TipoProducto
    Public Property CampoOrdenacion() As EnumeracionesVentaWeb.EnumCampoOrdenacion_ProductosCombinadosArticulos
        Get
            Return _CampoOrdenacion
        End Get
        Set(ByVal value As EnumeracionesVentaWeb.EnumCampoOrdenacion_ProductosCombinadosArticulos)
            _CampoOrdenacion = value
        End Set
    End Property

    Private _OrdenarComo As EnumeracionesVentaWeb.OrderTypeProductosCombinados = EnumeracionesVentaWeb.OrderTypeProductosCombinados.ASC
    Public Property OrdenarComo() As EnumeracionesVentaWeb.OrderTypeProductosCombinados
        Get
            Return _OrdenarComo
        End Get
        Set(ByVal value As EnumeracionesVentaWeb.OrderTypeProductosCombinados)
            _OrdenarComo = value
        End Set
    End Property

    ''' <summary>
    ''' Both paging values start at -1 rather than 0. The setters accept any Integer, so any range
    ''' or meaning check falls to the code that reads them.
    ''' </summary>
    Private _Pagina As Integer = -1
    Public Property Pagina() As Integer
        Get
            Return _Pagina
        End Get
        Set(ByVal value As Integer)
            _Pagina = value
        End Set
    End Property

    Private _NumeroRegistrosPorPagina As Integer = -1
    Public Property NumeroRegistrosPorPagina() As Integer
        Get
            Return _NumeroRegistrosPorPagina
        End Get
        Set(ByVal value As Integer)
            _NumeroRegistrosPorPagina = value
        End Set
    End Property

End Class
