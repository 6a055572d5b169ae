' A serializable error with a code, message and request id, all strings.
Namespace ObraVel.Models
<Serializable>
Public Class ErrorDetails
    Public Property code As String
    Public Property message As String
    Public Property request_id As String
End Class
End Namespace
