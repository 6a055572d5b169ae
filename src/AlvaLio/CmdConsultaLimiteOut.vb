''' <summary>
''' Serializable result holding an error text, an amount and a percentage. sError has no
''' initializer, so an unset error reads Nothing rather than the empty string the other Out classes
''' start with. Both decimals start at 0.
''' </summary>
<Serializable()>
Public Class CmdConsultaLimiteOut

  Private _sError As String
  Private _Importe As Decimal
  Private _PorcentajeIva As Decimal

  Public Property sError() As String
    Get
      Return _sError
    End Get
    Set(value As String)
      _sError = value
    End Set
  End Property

  Public Property Importe() As Decimal
    Get
      Return _Importe
    End Get
    Set(value As Decimal)
      _Importe = value
    End Set
  End Property

  Public Property PorcentajeIva() As Decimal
    Get
      Return _PorcentajeIva
    End Get
    Set(value As Decimal)
      _PorcentajeIva = value
    End Set
  End Property

End Class
