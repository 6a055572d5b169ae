''' <summary>
''' Bundles request inputs as a serializable set of field-backed properties: a billing customer
''' code, a sale date, a TipoCredito value and a long run of series strings. No property validates
''' or transforms its value, so callers fill the object and read the same values back. The series
''' fall into four named Prog/Mto strings, six numbered SerieControlFacturas slots and ten numbered
''' SerieControlAlbaranes slots, and each slot is independent of the others.
''' </summary>
<Serializable()>
Public Class CmdConsultaLimiteIn

  ''' <summary>
  ''' All 23 backing fields are declared together here, and every string among them starts as
  ''' Nothing rather than empty. Because the class is Serializable, these private field names are
  ''' part of the serialized form, so renaming one changes it.
  ''' </summary>
  Private _CodigoClienteFacturacion As Integer
  ''' <summary>
  ''' The field is declared as DateTime while the property uses Date. Both name the same type in VB,
  ''' so no conversion happens, and an unset value reads DateTime.MinValue.
  ''' </summary>
  Private _FechaVenta As DateTime
  ''' <summary>
  ''' Until it is set, this holds the enumeration value whose underlying number is 0.
  ''' </summary>
  Private _TipoFacturacion As EnumeracionesVentaWeb.TipoCredito
  Private _SerieAlbaranesProg As String
  Private _SerieFacturasProg As String
  Private _SerieAlbaranesMto As String
  Private _SerieFacturasMto As String
  Private _SerieControlFacturas1 As String
  Private _SerieControlFacturas2 As String
  Private _SerieControlFacturas3 As String
  Private _SerieControlFacturas4 As String
  Private _SerieControlFacturas5 As String
  Private _SerieControlFacturas6 As String
  Private _SerieControlAlbaranes1 As String
  Private _SerieControlAlbaranes2 As String
  Private _SerieControlAlbaranes3 As String
  Private _SerieControlAlbaranes4 As String
  Private _SerieControlAlbaranes5 As String
  Private _SerieControlAlbaranes6 As String
  Private _SerieControlAlbaranes7 As String
  Private _SerieControlAlbaranes8 As String
  Private _SerieControlAlbaranes9 As String
  Private _SerieControlAlbaranes10 As String

  ''' <summary>
  ''' An unset code reads 0, which callers cannot tell apart from a code that was set to 0.
  ''' </summary>
  Public Property CodigoClienteFacturacion() As Integer
    Get
      Return _CodigoClienteFacturacion
    End Get
    Set(value As Integer)
      _CodigoClienteFacturacion = value
    End Set
  End Property

  Public Property FechaVenta() As Date
    Get
      Return _FechaVenta
    End Get
    Set(value As Date)
      _FechaVenta = value
    End Set
  End Property


  Public Property TipoFacturacion() As EnumeracionesVentaWeb.TipoCredito
    Get
      Return _TipoFacturacion
    End Get
    Set(value As EnumeracionesVentaWeb.TipoCredito)
      _TipoFacturacion = value
    End Set
  End Property


  ''' <summary>
  ''' Each of the four Prog/Mto series is stored on its own, so setting one leaves the others
  ''' unchanged.
  ''' </summary>
  Public Property SerieAlbaranesProg() As String
    Get
      Return _SerieAlbaranesProg
    End Get
    Set(value As String)
      _SerieAlbaranesProg = value
    End Set
  End Property


  Public Property SerieFacturasProg() As String
    Get
      Return _SerieFacturasProg
    End Get
    Set(value As String)
      _SerieFacturasProg = value
    End Set
  End Property


  Public Property SerieAlbaranesMto() As String
    Get
      Return _SerieAlbaranesMto
    End Get
    Set(value As String)
      _SerieAlbaranesMto = value
    End Set
  End Property


  Public Property SerieFacturasMto() As String
    Get
      Return _SerieFacturasMto
    End Get
    Set(value As String)
      _SerieFacturasMto = value
    End Set
  End Property


  ''' <summary>
  ''' This is the first of six numbered SerieControlFacturas slots. Nothing checks that the slots
  ''' are filled in order, so a caller may leave gaps, and readers must handle Nothing in any slot.
  ''' </summary>
  Public Property SerieControlFacturas1() As String
    Get
      Return _SerieControlFacturas1
    End Get
    Set(value As String)
      _SerieControlFacturas1 = value
    End Set
  End Property


  Public Property SerieControlFacturas2() As String
    Get
      Return _SerieControlFacturas2
    End Get
    Set(value As String)
      _SerieControlFacturas2 = value
    End Set
  End Property


  Public Property SerieControlFacturas3() As String
    Get
      Return _SerieControlFacturas3
    End Get
    Set(value As String)
      _SerieControlFacturas3 = value
    End Set
  End Property


  Public Property SerieControlFacturas4() As String
    Get
      Return _SerieControlFacturas4
    End Get
    Set(value As String)
      _SerieControlFacturas4 = value
    End Set
  End Property


  Public Property SerieControlFacturas5() As String
    Get
      Return _SerieControlFacturas5
    End Get
    Set(value As String)
      _SerieControlFacturas5 = value
    End Set
  End Property


  Public Property SerieControlFacturas6() As String
    Get
      Return _SerieControlFacturas6
    End Get
    Set(value As String)
      _SerieControlFacturas6 = value
    End Set
  End Property


  ''' <summary>
  ''' This is the first of ten numbered SerieControlAlbaranes slots. Like the facturas slots, each
  ''' one may be Nothing, empty, or repeated across slots.
  ''' </summary>
  Public Property SerieControlAlbaranes1() As String
    Get
      Return _SerieControlAlbaranes1
    End Get
    Set(value As String)
      _SerieControlAlbaranes1 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes2() As String
    Get
      Return _SerieControlAlbaranes2
    End Get
    Set(value As String)
      _SerieControlAlbaranes2 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes3() As String
    Get
      Return _SerieControlAlbaranes3
    End Get
    Set(value As String)
      _SerieControlAlbaranes3 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes4() As String
    Get
      Return _SerieControlAlbaranes4
    End Get
    Set(value As String)
      _SerieControlAlbaranes4 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes5() As String
    Get
      Return _SerieControlAlbaranes5
    End Get
    Set(value As String)
      _SerieControlAlbaranes5 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes6() As String
    Get
      Return _SerieControlAlbaranes6
    End Get
    Set(value As String)
      _SerieControlAlbaranes6 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes7() As String
    Get
      Return _SerieControlAlbaranes7
    End Get
    Set(value As String)
      _SerieControlAlbaranes7 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes8() As String
    Get
      Return _SerieControlAlbaranes8
    End Get
    Set(value As String)
      _SerieControlAlbaranes8 = value
    End Set
  End Property


  Public Property SerieControlAlbaranes9() As String
    Get
      Return _SerieControlAlbaranes9
    End Get
    Set(value As String)
      _SerieControlAlbaranes9 = value
    End Set
  End Property


  ''' <summary>
  ''' This is the last slot. Because the series are separate members rather than a list, adding an
  ''' eleventh needs a new field and property.
  ''' </summary>
  Public Property SerieControlAlbaranes10() As String
    Get
      Return _SerieControlAlbaranes10
    End Get
    Set(value As String)
      _SerieControlAlbaranes10 = value
    End Set
  End Property

End Class
