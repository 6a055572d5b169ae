''' <summary>
''' A string-to-string map of query parameters, together with its aqr source.
''' </summary>
Public Class QueryParameters

    Private _parameters As Dictionary(Of String, String)
    Private _source As aqr

End Class
