Public Class DecimalCodeName
    ''' <summary>
    ''' The code compares by value. The name starts as Nothing, not as an empty string.
    ''' </summary>
    Private _code As Decimal
    Private _name As String
End Class
