''' <summary>
''' Keeps an acceptance flag plus result text and value strings.
''' </summary>
Public Class ConfirmDialogForm

    Private isAccepted As Boolean
    Private resultText As String
    Private resultValue As String

End Class
