Public Class PaymentSummaryControl
    ''' <summary>
    ''' Decimal keeps currency amounts exact; both amounts start at zero until assigned.
    ''' </summary>
    Private _totalAmount As Decimal
    Private _paidAmount As Decimal
End Class
