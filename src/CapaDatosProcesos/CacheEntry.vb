Public Class CacheEntry

    ''' <summary>
    ''' The timestamp defaults to Date.MinValue and _isValid to False until set.
    ''' </summary>
    Private _timestamp As Date

    Private _isValid As Boolean

    ''' <summary>
    ''' The session's voucher state, from the session date. Voucher numbering is kept in no file,
    ''' so no number is issued and no line is stamped as a voucher line.
    ''' </summary>
    Public Sub New(ByVal Fecha As Date)
        _timestamp = Fecha
    End Sub

    Public ReadOnly Property NumeroBono As Decimal = 0D

    ''' <summary>
    ''' True while a voucher with a number is being served: its lines carry that number.
    ''' </summary>
    Public ReadOnly Property EnBono As Boolean
        Get
            Return _isValid AndAlso NumeroBono > 0D
        End Get
    End Property

    ''' <summary>
    ''' A voucher article's line was not added: the voucher held for it is let go.
    ''' </summary>
    Public Sub LiberarBono()
        _isValid = False
    End Sub

    ''' <summary>
    ''' A voucher article's line was registered: the voucher held for it is used.
    ''' </summary>
    Public Sub RegistrarLineaBono()
        _isValid = False
    End Sub

End Class
