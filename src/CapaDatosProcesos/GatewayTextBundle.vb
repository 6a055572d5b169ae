#Region " Imports "

#End Region


''' <summary>
''' Holder for fourteen independent text slots. Setting one slot never changes another.
''' </summary>
Public Class GatewayTextBundle

#Region " Datos "

  ''' <summary>
  ''' Backs Plu and is the only numeric field. Until Plu is set it holds 0, so an unset bundle
  ''' reports article 0.
  ''' </summary>
  Private _numericValue As Decimal

  ''' <summary>
  ''' Fields one to seven back TextValue1 to TextValue7 by matching number. Each starts as Nothing
  ''' until its property's setter runs.
  ''' </summary>
  Private _textValue1 As String
  Private _textValue2 As String
  Private _textValue3 As String
  Private _textValue4 As String
  Private _textValue5 As String
  Private _textValue6 As String
  Private _textValue7 As String

  ''' <summary>
  ''' Fields eight to fourteen back TextValue8 to TextValue14 in the same one-to-one order, so
  ''' renumbering a field means changing its property to match.
  ''' </summary>
  Private _textValue8 As String
  Private _textValue9 As String
  Private _textValue10 As String
  Private _textValue11 As String
  Private _textValue12 As String
  Private _textValue13 As String
  Private _textValue14 As String

  ''' <summary>
  ''' The fifteenth string field backs Descripcion, not a TextValue property. This keeps the
  ''' description apart from the fourteen numbered slots. Like them, it starts as Nothing.
  ''' </summary>
  Private _textValue15 As String

#End Region

#Region " Propiedades "

  ''' <summary>
  ''' The article (PLU) the texts belong to.
  ''' </summary>
  Public Property Plu() As Decimal
    Get
      Return _numericValue
    End Get
    Set(ByVal value As Decimal)
      Me._numericValue = value
    End Set
  End Property

  ''' <summary>
  ''' The article's general description.
  ''' </summary>
  Public Property Descripcion() As String
    Get
      ' Descripcion reads and writes _textValue15. If the text fields are ever renumbered, this
      ' getter and setter must still point at the same field as each other.
      Return _textValue15
    End Get
    Set(ByVal value As String)
      Me._textValue15 = value
    End Set
  End Property

  ''' <summary>
  ''' Like every TextValue property, the setter stores the value as given. Nothing and empty strings
  ''' pass through unchanged, so readers must check before use.
  ''' </summary>
  Public Property TextValue1() As String
    Get
      Return _textValue1
    End Get
    Set(ByVal value As String)
      Me._textValue1 = value
    End Set
  End Property

  ''' <summary>
  ''' TextValue2 to TextValue14 follow the same pattern as TextValue1. Each getter and setter
  ''' touches only its own numbered field.
  ''' </summary>
  Public Property TextValue2() As String
    Get
      Return _textValue2
    End Get
    Set(ByVal value As String)
      Me._textValue2 = value
    End Set
  End Property

  Public Property TextValue3() As String
    Get
      Return _textValue3
    End Get
    Set(ByVal value As String)
      Me._textValue3 = value
    End Set
  End Property

  Public Property TextValue4() As String
    Get
      Return _textValue4
    End Get
    Set(ByVal value As String)
      Me._textValue4 = value
    End Set
  End Property

  Public Property TextValue5() As String
    Get
      Return _textValue5
    End Get
    Set(ByVal value As String)
      Me._textValue5 = value
    End Set
  End Property

  Public Property TextValue6() As String
    Get
      Return _textValue6
    End Get
    Set(ByVal value As String)
      Me._textValue6 = value
    End Set
  End Property

  Public Property TextValue7() As String
    Get
      Return _textValue7
    End Get
    Set(ByVal value As String)
      Me._textValue7 = value
    End Set
  End Property

  Public Property TextValue8() As String
    Get
      Return _textValue8
    End Get
    Set(ByVal value As String)
      Me._textValue8 = value
    End Set
  End Property

  Public Property TextValue9() As String
    Get
      Return _textValue9
    End Get
    Set(ByVal value As String)
      Me._textValue9 = value
    End Set
  End Property

  Public Property TextValue10() As String
    Get
      Return _textValue10
    End Get
    Set(ByVal value As String)
      Me._textValue10 = value
    End Set
  End Property

  Public Property TextValue11() As String
    Get
      Return _textValue11
    End Get
    Set(ByVal value As String)
      Me._textValue11 = value
    End Set
  End Property

  Public Property TextValue12() As String
    Get
      Return _textValue12
    End Get
    Set(ByVal value As String)
      Me._textValue12 = value
    End Set
  End Property

  Public Property TextValue13() As String
    Get
      Return _textValue13
    End Get
    Set(ByVal value As String)
      Me._textValue13 = value
    End Set
  End Property

  Public Property TextValue14() As String
    Get
      ' TextValue14 is the last numbered slot. The remaining string field is used only by
      ' Descripcion.
      Return _textValue14
    End Get
    Set(ByVal value As String)
      Me._textValue14 = value
    End Set
  End Property

#End Region

End Class
