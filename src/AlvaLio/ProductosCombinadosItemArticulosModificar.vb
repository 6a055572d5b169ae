''' <summary>
''' Describes one article offered for change. It holds the article type as a TipoHardwareVentaWeb
''' value with its description, the sale article code, description and model, and a deactivated
''' flag. Its first four properties match ProductosCombinadosItemArticulosRMAs, but it adds
''' ModeloArticuloVenta and ArticuloDesactivado instead of observations. Unlike that class it is not
''' marked Serializable. Unset values take the type defaults: the enum's zero value, 0 for the code,
''' False for the flag, Nothing for the strings.
''' </summary>
Public Class ProductosCombinadosItemArticulosModificar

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

    Private _ModeloArticuloVenta As String
    Public Property ModeloArticuloVenta() As String
        Get
            Return _ModeloArticuloVenta
        End Get
        Set(ByVal value As String)
            _ModeloArticuloVenta = value
        End Set
    End Property

    Private _ArticuloDesactivado As Boolean
    Public Property ArticuloDesactivado() As Boolean
        Get
            Return _ArticuloDesactivado
        End Get
        Set(ByVal value As Boolean)
            _ArticuloDesactivado = value
        End Set
    End Property

End Class
