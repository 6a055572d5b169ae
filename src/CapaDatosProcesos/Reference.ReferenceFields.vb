''' <summary>
''' A reference made of an optional numeric id and a code.
''' </summary>
Public Class Reference

    Private _id As Long?
    Private _code As String

End Class
