''' <summary>
''' An error the application raises itself, with its own message (as when a payment service answers
''' with an operation it does not know).
''' </summary>
Public Class ExceptionRenverel
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
