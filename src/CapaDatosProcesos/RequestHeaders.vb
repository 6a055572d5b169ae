''' <summary>
''' A string-to-string map of request headers, together with its aqr source.
''' </summary>
Public Class RequestHeaders

    Private _headers As Dictionary(Of String, String)
    Private _source As aqr

End Class
