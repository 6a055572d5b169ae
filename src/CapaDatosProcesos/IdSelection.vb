''' <summary>
''' A set of ids kept as an array of Long.
''' </summary>
Public Class IdSelection

    Public _ids As Long()

End Class
