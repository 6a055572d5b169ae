''' <summary>
''' Holds only private state: a decimal, two strings, and a result flag that starts False.
''' </summary>
Public Class PasswordKeypadForm
    Private ValorIntroducido As Decimal
    Private PasswordIntroducido As String
    Private ResultadoObtenido As Boolean = False
    Private PasswordCorrecto As String

End Class
