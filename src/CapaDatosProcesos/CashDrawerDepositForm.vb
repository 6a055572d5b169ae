' Holds a deposit form's state: amount, request and response text, a completion flag, a timer and
' a parameterless refresh delegate.
Partial Public Class CashDrawerDepositForm

    Private enteredAmount As Decimal
    Private requestText As String
    Private finalResponse As String
    Private operationCompleted As Boolean
    ''' <summary>
    ''' Declared WithEvents so that methods with a Handles clause can bind to this timer's events.
    ''' </summary>
    Private WithEvents pollTimer As System.Windows.Forms.Timer

    Private refreshHandler As RefreshCallback

    Private Delegate Sub RefreshCallback()

End Class
