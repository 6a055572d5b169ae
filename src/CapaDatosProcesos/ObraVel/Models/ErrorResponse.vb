' Wraps one ErrorDetails under error, bracketed because Error is a VB keyword.
Namespace ObraVel.Models
<Serializable>
Public Class ErrorResponse
    Public Property [error] As ErrorDetails
End Class
End Namespace
