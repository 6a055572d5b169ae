''' <summary>
''' Keeps one token string shared by every instance.
''' </summary>
Public Class TokenStore

    Private Shared _token As String

End Class
