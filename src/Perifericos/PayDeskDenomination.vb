' Represents one money value with a total count and a usable count, where a usable count of -1
' marks the value as not usable. Parse fills it from a JSON object whose reader already sits on
' StartObject, then makes usable equal the total for usable coin-range values.
Imports Newtonsoft.Json

Public Class PayDeskDenomination
    Private _value As Integer
    Private _number As Integer
    ''' <summary>
    ''' -1 is the not-usable marker tested by EsUsable and restored by Inicializa and
    ''' ConvertirNoUsable.
    ''' </summary>
    Private _usable As Integer

    Public ReadOnly Property value() As Integer
        Get
            Return _value
        End Get
    End Property

    Public ReadOnly Property number() As Integer
        Get
            Return _number
        End Get
    End Property

    Public ReadOnly Property usable() As Integer
        Get
            Return _usable
        End Get
    End Property

    Public Sub New()
        Inicializa()
        _value = 1
    End Sub

    Public Sub New(Denom As Integer)
        Inicializa()
        _value = Denom
    End Sub

    Public Sub New(JTR As JsonTextReader)
        Parse(JTR)
    End Sub

    ''' <summary>
    ''' Copies only the counts, so the target keeps its own value; the list relies on this to update
    ''' the entry it looked up by value.
    ''' </summary>
    Public Sub CopiarDatos(Denom As PayDeskDenomination)
        _number = Denom.number
        _usable = Denom.usable
    End Sub

    Public Sub Inicializa()
        _number = 0
        _usable = -1
    End Sub

    Public Sub ConvertirNoUsable()
        _usable = -1
    End Sub

    Public ReadOnly Property EsUsable As Boolean
        Get
            Return usable <> -1
        End Get
    End Property

    Public ReadOnly Property EsMoneda As Boolean
        Get
            ' Values below 5000 count as coins and 5000 or above as notes, e.g. 2000 is a coin and
            ' 5000 a note.
            If _value < 5000 Then Return True
            Return False
        End Get
    End Property

    Public ReadOnly Property EsBillete As Boolean
        Get
            If _value >= 5000 Then Return True
            Return False
        End Get
    End Property

    Public Sub Parse(JTR As JsonTextReader)
        ' Inicializa does not touch _value, so if the JSON has no "value" member the previous
        ' value survives.
        Inicializa()
        For Each JsonName In RenverelUtils.JSON_IterarMiembros(JTR, True)
            Select Case JsonName
                Case "value"
                    _value = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "number"
                    _number = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "usable"
                    _usable = RenverelUtils.JSON_GetValueInteger(JTR)
                Case Else
                    Beep()
            End Select
        Next
        NormalizaValoresMoneda()
    End Sub

    Private Sub NormalizaValoresMoneda()
        ' Example: value 200, number 30, usable 12 becomes usable 30; an unusable coin keeps -1.
        If EsMoneda AndAlso EsUsable Then _usable = _number
    End Sub

End Class
