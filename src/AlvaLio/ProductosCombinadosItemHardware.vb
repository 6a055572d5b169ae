' Describes one hardware line of a contract: date, description, id, serial number, deactivation
' state and reason, program type, RMA number, billing id and an editable flag. It is marked
' Serializable so it can sit in ProductosCombinadosItem.ListaHardware. A line can carry its own
' list of deactivated lines of the same type, so the data can nest to any depth. Nothing here
' limits that depth or enforces a cycle-free structure.
Imports System

<Serializable()>
Public Class ProductosCombinadosItemHardware

    ''' <summary>
    ''' An unset FechaProducto holds DateTime.MinValue, not Nothing.
    ''' </summary>
    Private _FechaProducto As DateTime
    Public Property FechaProducto() As DateTime
        Get
            Return _FechaProducto
        End Get
        Set(ByVal value As DateTime)
            _FechaProducto = value
        End Set
    End Property


    Private _DescripcionProducto As String
    Public Property DescripcionProducto() As String
        Get
            Return _DescripcionProducto
        End Get
        Set(ByVal value As String)
            _DescripcionProducto = value
        End Set
    End Property
    Private _IdentificadorProducto As Integer
    Public Property IdentificadorProducto() As Integer
        Get
            Return _IdentificadorProducto
        End Get
        Set(ByVal value As Integer)
            _IdentificadorProducto = value
        End Set
    End Property

    Private _NumeroSerieProducto As String
    Public Property NumeroSerieProducto() As String
        Get
            Return _NumeroSerieProducto
        End Get
        Set(ByVal value As String)
            _NumeroSerieProducto = value
        End Set
    End Property

    ''' <summary>
    ''' DesactivadoProducto and MotivoDesactivadaProducto are set independently. A reason can be
    ''' present while the flag is False.
    ''' </summary>
    Private _DesactivadoProducto As Boolean
    Public Property DesactivadoProducto() As Boolean
        Get
            Return _DesactivadoProducto
        End Get
        Set(ByVal value As Boolean)
            _DesactivadoProducto = value
        End Set
    End Property

    Private _MotivoDesactivadaProducto As String
    Public Property MotivoDesactivadaProducto() As String
        Get
            Return _MotivoDesactivadaProducto
        End Get
        Set(ByVal value As String)
            _MotivoDesactivadaProducto = value
        End Set
    End Property

    ''' <summary>
    ''' Every instance allocates its own empty list, nested ones included, so walking the tree never
    ''' meets Nothing unless a caller assigns it. Serializing a deep tree serializes every nested
    ''' list.
    ''' </summary>
    Private _ListaProductosDesactivados As List(Of ProductosCombinadosItemHardware) = New List(Of ProductosCombinadosItemHardware)
    Public Property ListaProductosDesactivados() As List(Of ProductosCombinadosItemHardware)
        Get
            Return _ListaProductosDesactivados
        End Get
        Set(ByVal value As List(Of ProductosCombinadosItemHardware))
            _ListaProductosDesactivados = value
        End Set
    End Property

    ''' <summary>
    ''' TipoPrograma uses the same TipoHardwareVentaWeb enum as the article classes'
    ''' CodigoArticuloTipo. Values can be compared across them directly.
    ''' </summary>
    Private _TipoPrograma As EnumeracionesVentaWeb.TipoHardwareVentaWeb
    Public Property TipoPrograma() As EnumeracionesVentaWeb.TipoHardwareVentaWeb
        Get
            Return _TipoPrograma
        End Get
        Set(ByVal value As EnumeracionesVentaWeb.TipoHardwareVentaWeb)
            _TipoPrograma = value
        End Set
    End Property

    ''' <summary>
    ''' NumeroRMA and IdFacturacion default to 0 when never assigned.
    ''' </summary>
    Private _NumeroRMA As Long
    Public Property NumeroRMA() As Long
        Get
            Return _NumeroRMA
        End Get
        Set(ByVal value As Long)
            _NumeroRMA = value
        End Set
    End Property

    Private _IdFacturacion As Long
    Public Property IdFacturacion() As Long
        Get
            Return _IdFacturacion
        End Get
        Set(ByVal value As Long)
            _IdFacturacion = value
        End Set
    End Property

    ''' <summary>
    ''' LineaEditable defaults to False, so a line is not editable unless the filling code sets it.
    ''' </summary>
    Private _LineaEditable As Boolean
    Public Property LineaEditable() As Boolean
        Get
            Return _LineaEditable
        End Get
        Set(ByVal value As Boolean)
            _LineaEditable = value
        End Set
    End Property


End Class
