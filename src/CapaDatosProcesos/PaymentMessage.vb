''' <summary>
''' Wraps one text message so it travels as a single object.
''' </summary>
Public Class PaymentMessage

    Public Property Message As String

End Class
