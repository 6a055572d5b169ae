''' <summary>
''' Holds a code, a description and a reference as three strings.
''' </summary>
Public Class ApiCallInfo
    Public Property Code As String
    Public Property Description As String
    Public Property Reference As String
End Class
