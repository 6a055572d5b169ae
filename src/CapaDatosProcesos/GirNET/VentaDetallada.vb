Imports CapaDatos
Imports System.Data.SqlClient
Imports CapaUtil

Namespace GirNET

''' <summary>
''' Sales summary for one period, cashier, terminal and sale type, written as XML. The Order values
''' 0 to 12 fix the element sequence. Once any member carries Order, XmlSerializer requires every
''' serialized member to carry it, so a new property needs the next number, 13.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://mapal0001.net/"),
   System.Serializable()>
Public Class VentaDetallada
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' String members left as Nothing are omitted from the XML rather than written as empty
    ''' elements.
    ''' </summary>
    Private monedaIdField As String

    ''' <summary>
    ''' Each identifier has a separate display-name field: PeriodoId and NombrePeriodo, CajeroId and
    ''' NombreCajero, TpvId and NombreTpv, TipoVentaId and TipoVenta. Nothing in this class keeps a
    ''' pair consistent, so the caller must set both.
    ''' </summary>
    Private periodoIdField As String

    Private nombrePeriodoField As String

    Private nombreCajeroField As String

    Private cajeroIdField As String

    Private tpvIdField As String

    Private nombreTpvField As String

    Private tipoVentaIdField As String

    Private tipoVentaField As String

    ''' <summary>
    ''' Net and gross are stored independently; nothing here derives one from the other.
    ''' </summary>
    Private ventaNetaField As Decimal

    Private ventaBrutaField As Decimal

    ''' <summary>
    ''' Short caps these counts at 32767. Assigning a larger Integer, say 40000, throws
    ''' OverflowException.
    ''' </summary>
    Private numTicketsField As Short

    Private numClientesField As Short

    ''' <summary>
    ''' Each element takes its property name, for example &lt;MonedaId&gt;. The element sits in the
    ''' namespace given by the class's XmlType attribute. Order 0 places it first inside the record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property MonedaId() As String
        Get
            ' The class-level DebuggerStepThrough attribute makes the debugger step over these
            ' accessors. To stop in one, place a breakpoint inside it.
            Return Me.monedaIdField
        End Get
        Set(ByVal value As String)
            ' No setter here checks or changes its input. An empty string is kept and written as
            ' an empty element, unlike Nothing, which is omitted.
            Me.monedaIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property PeriodoId() As String
        Get
            Return Me.periodoIdField
        End Get
        Set(ByVal value As String)
            Me.periodoIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property NombrePeriodo() As String
        Get
            Return Me.nombrePeriodoField
        End Get
        Set(ByVal value As String)
            Me.nombrePeriodoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
    Public Property NombreCajero() As String
        Get
            Return Me.nombreCajeroField
        End Get
        Set(ByVal value As String)
            Me.nombreCajeroField = value
        End Set
    End Property

    ''' <summary>
    ''' This pair is ordered differently from the others. NombreCajero (3) comes before CajeroId
    ''' (4), while PeriodoId (1) precedes NombrePeriodo (2) and TpvId (5) precedes NombreTpv (6).
    ''' Swapping the numbers changes the element order that readers of this XML see.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
    Public Property CajeroId() As String
        Get
            Return Me.cajeroIdField
        End Get
        Set(ByVal value As String)
            Me.cajeroIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
    Public Property TpvId() As String
        Get
            Return Me.tpvIdField
        End Get
        Set(ByVal value As String)
            Me.tpvIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
    Public Property NombreTpv() As String
        Get
            Return Me.nombreTpvField
        End Get
        Set(ByVal value As String)
            Me.nombreTpvField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>
    Public Property TipoVentaId() As String
        Get
            Return Me.tipoVentaIdField
        End Get
        Set(ByVal value As String)
            Me.tipoVentaIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>
    Public Property TipoVenta() As String
        Get
            Return Me.tipoVentaField
        End Get
        Set(ByVal value As String)
            Me.tipoVentaField = value
        End Set
    End Property

    ''' <summary>
    ''' Value-type members have no matching Specified property or DefaultValue, so they are always
    ''' written. An unset amount appears as &lt;VentaNeta&gt;0&lt;/VentaNeta&gt; and is never
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>
    Public Property VentaNeta() As Decimal
        Get
            Return Me.ventaNetaField
        End Get
        Set(ByVal value As Decimal)
            ' Negative amounts and any number of decimal places are stored exactly as given.
            ' Rounding, if wanted, must happen before assignment.
            Me.ventaNetaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>
    Public Property VentaBruta() As Decimal
        Get
            Return Me.ventaBrutaField
        End Get
        Set(ByVal value As Decimal)
            Me.ventaBrutaField = value
        End Set
    End Property

    ''' <summary>
    ''' The Short limit also applies when reading. XML with
    ''' &lt;NumTickets&gt;40000&lt;/NumTickets&gt; makes deserialization fail instead of clamping
    ''' the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>
    Public Property NumTickets() As Short
        Get
            Return Me.numTicketsField
        End Get
        Set(ByVal value As Short)
            Me.numTicketsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>
    Public Property NumClientes() As Short
        Get
            Return Me.numClientesField
        End Get
        Set(ByVal value As Short)
            ' NumClientes is set on its own and is not compared with NumTickets. A record can
            ' carry more clients than tickets, or the reverse.
            Me.numClientesField = value
        End Set
    End Property

    ''' <summary>
    ''' The event is declared to satisfy INotifyPropertyChanged, and XmlSerializer does not write
    ''' it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

End Class


End Namespace
