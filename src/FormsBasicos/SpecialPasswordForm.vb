' Adds four private fields, two strings and two booleans, to this partial class.
Partial Public Class SpecialPasswordForm
    Private MensajeInicial As String
    Private mErrorSalir As Boolean
    Private mHeIntentado As Boolean
    Private mPassWord As String

End Class
