' Carries one order as a plain mutable record: each value sits in a private backing field behind a
' Get/Set property with no validation, conversion or side effect. No property is computed from
' another. Totals, surcharge and discount figures, the tip and the line and payment lists stay
' exactly as the caller wrote them, and keeping them consistent is the caller's job. Fields never
' assigned keep their type defaults: 0, False, Nothing or DateTime.MinValue.
Namespace InterfacesComanda

''' <summary>
''' No constructor is declared, so a new instance has Lineas, Pagos and Cliente set to Nothing; code
''' reading them must check for Nothing or assign them first.
''' </summary>
Public Class Comanda

    ''' <summary>
    ''' Tipo, Salon, Mesa and Terminal are bare Integers with no range check, and an unset one reads
    ''' as 0, the same as an explicit 0.
    ''' </summary>
    Private _Tipo As Integer
    Public Property Tipo() As Integer
        Get
            Return _Tipo
        End Get
        Set(ByVal value As Integer)
            _Tipo = value
        End Set
    End Property

    Private _Salon As Integer
    Public Property Salon() As Integer
        Get
            Return _Salon
        End Get
        Set(ByVal value As Integer)
            _Salon = value
        End Set
    End Property

    Private _Mesa As Integer
    Public Property Mesa() As Integer
        Get
            Return _Mesa
        End Get
        Set(ByVal value As Integer)
            _Mesa = value
        End Set
    End Property

    Private _Terminal As Integer
    Public Property Terminal() As Integer
        Get
            Return _Terminal
        End Get
        Set(ByVal value As Integer)
            _Terminal = value
        End Set
    End Property

    Private _Cliente As ComandaClienteGenerico
    Public Property Cliente() As ComandaClienteGenerico
        Get
            Return _Cliente
        End Get
        Set(ByVal value As ComandaClienteGenerico)
            _Cliente = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the list reference itself, so items later added to or removed from the
    ''' caller's list show up here; TotalComanda and TotalBultos are not recomputed when it changes.
    ''' </summary>
    Private _Lineas As List(Of ComandaLinea)
    Public Property Lineas() As List(Of ComandaLinea)
        Get
            Return _Lineas
        End Get
        Set(ByVal value As List(Of ComandaLinea))
            _Lineas = value
        End Set
    End Property

    ''' <summary>
    ''' Recargo, RecargoPct, RecargoImporte and RecargoPorcentaje are four independent fields:
    ''' setting Recargo = 10 with RecargoPct = True leaves RecargoImporte and RecargoPorcentaje at 0
    ''' unless the caller sets them.
    ''' </summary>
    Private _Recargo As Decimal
    Public Property Recargo() As Decimal
        Get
            Return _Recargo
        End Get
        Set(ByVal value As Decimal)
            _Recargo = value
        End Set
    End Property

    Private _RecargoPct As Boolean
    Public Property RecargoPct() As Boolean
        Get
            Return _RecargoPct
        End Get
        Set(ByVal value As Boolean)
            _RecargoPct = value
        End Set
    End Property

    Private _RecargoImporte As Decimal
    Public Property RecargoImporte() As Decimal
        Get
            Return _RecargoImporte
        End Get
        Set(ByVal value As Decimal)
            _RecargoImporte = value
        End Set
    End Property

    Private _RecargoPorcentaje As Decimal
    Public Property RecargoPorcentaje() As Decimal
        Get
            Return _RecargoPorcentaje
        End Get
        Set(ByVal value As Decimal)
            _RecargoPorcentaje = value
        End Set
    End Property

    ''' <summary>
    ''' The Dto fields work the same way as the Recargo ones, and no value is filled from another.
    ''' </summary>
    Private _Dto As Decimal
    Public Property Dto() As Decimal
        Get
            Return _Dto
        End Get
        Set(ByVal value As Decimal)
            _Dto = value
        End Set
    End Property

    Private _DtoPct As Boolean
    Public Property DtoPct() As Boolean
        Get
            Return _DtoPct
        End Get
        Set(ByVal value As Boolean)
            _DtoPct = value
        End Set
    End Property

    Private _DtoImporte As Decimal
    Public Property DtoImporte() As Decimal
        Get
            Return _DtoImporte
        End Get
        Set(ByVal value As Decimal)
            _DtoImporte = value
        End Set
    End Property

    Private _DtoPorcentaje As Decimal
    Public Property DtoPorcentaje() As Decimal
        Get
            Return _DtoPorcentaje
        End Get
        Set(ByVal value As Decimal)
            _DtoPorcentaje = value
        End Set
    End Property

    ''' <summary>
    ''' SumarPropina does not change TotalComanda here; with Propina = 2 and TotalComanda = 20, the
    ''' stored total stays 20.
    ''' </summary>
    Private _Propina As Decimal
    Public Property Propina() As Decimal
        Get
            Return _Propina
        End Get
        Set(ByVal value As Decimal)
            _Propina = value
        End Set
    End Property

    Private _SumarPropina As Boolean
    Public Property SumarPropina() As Boolean
        Get
            Return _SumarPropina
        End Get
        Set(ByVal value As Boolean)
            _SumarPropina = value
        End Set
    End Property

    Private _TotalComanda As Decimal
    Public Property TotalComanda() As Decimal
        Get
            Return _TotalComanda
        End Get
        Set(ByVal value As Decimal)
            _TotalComanda = value
        End Set
    End Property

    ''' <summary>
    ''' TotalBultos is Decimal, so fractional values such as 1.5 are kept as given.
    ''' </summary>
    Private _TotalBultos As Decimal
    Public Property TotalBultos() As Decimal
        Get
            Return _TotalBultos
        End Get
        Set(ByVal value As Decimal)
            _TotalBultos = value
        End Set
    End Property

    Private _Codigo As Integer
    Public Property Codigo() As Integer
        Get
            Return _Codigo
        End Get
        Set(ByVal value As Integer)
            _Codigo = value
        End Set
    End Property

    ''' <summary>
    ''' CodigoEnMarketplace and NombreMarket are Strings that stay Nothing when unset, unlike the
    ''' Integer CodigoMarket, which reads 0.
    ''' </summary>
    Private _CodigoEnMarketplace As String
    Public Property CodigoEnMarketplace() As String
        Get
            Return _CodigoEnMarketplace
        End Get
        Set(ByVal value As String)
            _CodigoEnMarketplace = value
        End Set
    End Property

    Private _CodigoMarket As Integer
    Public Property CodigoMarket() As Integer
        Get
            Return _CodigoMarket
        End Get
        Set(ByVal value As Integer)
            _CodigoMarket = value
        End Set
    End Property

    Private _NombreMarket As String
    Public Property NombreMarket() As String
        Get
            Return _NombreMarket
        End Get
        Set(ByVal value As String)
            _NombreMarket = value
        End Set
    End Property

    ''' <summary>
    ''' HoraPreparacion and HoraEjecucion default to DateTime.MinValue, and no order between them is
    ''' enforced.
    ''' </summary>
    Private _HoraPreparacion As DateTime
    Public Property HoraPreparacion() As DateTime
        Get
            Return _HoraPreparacion
        End Get
        Set(ByVal value As DateTime)
            _HoraPreparacion = value
        End Set
    End Property

    Private _HoraEjecucion As DateTime
    Public Property HoraEjecucion() As DateTime
        Get
            Return _HoraEjecucion
        End Get
        Set(ByVal value As DateTime)
            _HoraEjecucion = value
        End Set
    End Property

    Private _Observaciones As String
    Public Property Observaciones() As String
        Get
            Return _Observaciones
        End Get
        Set(ByVal value As String)
            _Observaciones = value
        End Set
    End Property

    ''' <summary>
    ''' Like Lineas, Pagos keeps the caller's list reference, and no check ties the sum of payments
    ''' to TotalComanda.
    ''' </summary>
    Private _Pagos As List(Of ComandaPago)
    Public Property Pagos() As List(Of ComandaPago)
        Get
            Return _Pagos
        End Get
        Set(ByVal value As List(Of ComandaPago))
            _Pagos = value
        End Set
    End Property

    Private _CodigoBarras As String
    Public Property CodigoBarras() As String
        Get
            Return _CodigoBarras
        End Get
        Set(ByVal value As String)
            _CodigoBarras = value
        End Set
    End Property

    ''' <summary>
    ''' YaFacturada is only a stored flag; nothing here blocks edits to lines, totals or payments
    ''' once it is True.
    ''' </summary>
    Private _YaFacturada As Boolean
    Public Property YaFacturada() As Boolean
        Get
            Return _YaFacturada
        End Get
        Set(ByVal value As Boolean)
            _YaFacturada = value
        End Set
    End Property

End Class

End Namespace
