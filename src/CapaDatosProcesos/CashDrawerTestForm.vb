Partial Class CashDrawerTestForm

    ''' <summary>
    ''' Decimal keeps base-ten amounts exact and starts at zero.
    ''' </summary>
    Private pendingAmount As Decimal
    ''' <summary>
    ''' Both message strings start as Nothing until assigned.
    ''' </summary>
    Private errorText As String
    Private warningText As String

End Class
