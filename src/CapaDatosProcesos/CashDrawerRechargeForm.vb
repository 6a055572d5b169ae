''' <summary>
''' Holds private state: a processed flag, two decimal amounts and two string codes.
''' </summary>
Public Class CashDrawerRechargeForm

    Private processed As Boolean
    Private enteredAmount As Decimal
    Private firstCode As String
    Private secondCode As String
    Private requestedAmount As Decimal

End Class
