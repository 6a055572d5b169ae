''' <summary>
''' Two public strings, both Nothing until set.
''' </summary>
Public Class TextPair
    Public _firstText As String
    Public _secondText As String
End Class
