''' <summary>
''' A string-to-string map of form fields, together with its aqr source.
''' </summary>
Public Class FormFields

    Private _fields As Dictionary(Of String, String)
    Private _source As aqr

End Class
