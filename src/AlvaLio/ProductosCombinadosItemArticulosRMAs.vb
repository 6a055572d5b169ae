' Describes one returned (RMA) article attached to a contract through
' ProductosCombinadosItem.ListaArticulosRMAs. It holds the article's type code and description,
' the sale article code and description, and free-text observations. The class is marked
' Serializable, which the containing item's serialization needs for its list. It carries no
' contract or RMA number itself, so that link exists only through the list that holds it.
Imports System

<Serializable()>
Public Class ProductosCombinadosItemArticulosRMAs


    ''' <summary>
    ''' The type is stored as the TipoHardwareVentaWeb enum, not a number. An unset item holds the
    ''' enum's zero value, which is whatever that enum defines as 0.
    ''' </summary>
    Private _CodigoArticuloTipo As EnumeracionesVentaWeb.TipoHardwareVentaWeb
    Public Property CodigoArticuloTipo() As EnumeracionesVentaWeb.TipoHardwareVentaWeb
        Get
            Return _CodigoArticuloTipo
        End Get
        Set(ByVal value As EnumeracionesVentaWeb.TipoHardwareVentaWeb)
            _CodigoArticuloTipo = value
        End Set
    End Property
    Private _DescripcionArticuloTipo As String
    Public Property DescripcionArticuloTipo() As String
        Get
            Return _DescripcionArticuloTipo
        End Get
        Set(ByVal value As String)
            _DescripcionArticuloTipo = value
        End Set
    End Property
    Private _CodigoArticuloVenta As Long
    Public Property CodigoArticuloVenta() As Long
        Get
            Return _CodigoArticuloVenta
        End Get
        Set(ByVal value As Long)
            _CodigoArticuloVenta = value
        End Set
    End Property
    Private _DescripcionArticuloVenta As String
    Public Property DescripcionArticuloVenta() As String
        Get
            Return _DescripcionArticuloVenta
        End Get
        Set(ByVal value As String)
            _DescripcionArticuloVenta = value
        End Set
    End Property

    Private _ObservacionesArticulo As String
    Public Property ObservacionesArticulo() As String
        Get
            Return _ObservacionesArticulo
        End Get
        Set(ByVal value As String)
            _ObservacionesArticulo = value
        End Set
    End Property

End Class
