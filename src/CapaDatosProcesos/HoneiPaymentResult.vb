''' <summary>
''' Wraps the raw response text, which is set once in the constructor and is read-only afterwards.
''' </summary>
Public Class HoneiPaymentResult
    Public ReadOnly Property RawResponse As String

    Public Sub New(ByVal raw As String)
        RawResponse = raw
    End Sub
End Class
