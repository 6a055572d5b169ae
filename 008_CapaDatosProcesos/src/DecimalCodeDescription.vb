Public Class DecimalCodeDescription
    ''' <summary>
    ''' Decimal keeps its scale, so 1.0 and 1.00 compare equal but print differently.
    ''' </summary>
    Private _code As Decimal
    Private _description As String
End Class
