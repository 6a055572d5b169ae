Public Class DecimalCodeDescription
    ''' <summary>
    ''' Decimal keeps its scale, so 1.0 and 1.00 compare equal but print differently.
    ''' </summary>
    Private _code As Decimal
    Private _description As String

    Public Sub New(ByVal code As Decimal, ByVal description As String)
        _code = code
        _description = description
    End Sub

    ''' <summary>
    ''' The comment's code.
    ''' </summary>
    Public ReadOnly Property Comentario As Decimal
        Get
            Return _code
        End Get
    End Property

    ''' <summary>
    ''' The comment's text in the language asked for.
    ''' </summary>
    Public ReadOnly Property DescripcionTraducida As String
        Get
            Return _description
        End Get
    End Property
End Class
