''' <summary>
''' Contract that decides whether a token is allowed from a client IP and port for a URI.
''' </summary>
Public Interface IPermissionChecker
    Function CheckAccesRule(token As String, ip As String, port As Integer, Uri As Uri) As Boolean
End Interface
