''' <summary>
''' Holds only private state: two integers, a decimal and two flags.
''' </summary>
Public Class PasswordEntryForm

    Private mIntCodigo As Integer
    Private mIntNivel As Integer
    Private mDecValor As Decimal
    Private mBlnAceptado As Boolean
    Private mBlnPrimeraVez As Boolean

End Class
