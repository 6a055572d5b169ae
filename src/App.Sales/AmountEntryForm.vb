''' <summary>
''' Declares private state: three Boolean flags, two Decimal amounts, one Date and three String
''' results.
''' </summary>
Public Class AmountEntryForm
    Private firstOption As Boolean
    Private secondOption As Boolean
    Private firstAmount As Decimal
    Private secondAmount As Decimal
    Private entryDate As Date
    Private thirdOption As Boolean
    Private resultText As String
    Private resultCode As String
    Private resultDescription As String

End Class
