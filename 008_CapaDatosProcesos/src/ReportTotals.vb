Public Class ReportTotals

    ''' <summary>
    ''' These Shared totals form one set for the whole AppDomain. ReportTotalsDetail fields, by
    ''' contrast, belong to each instance.
    ''' </summary>
    Public Shared _totalAmount As Decimal
    Public Shared _reportTitle As String

    Public Class ReportTotalsDetail
        Public _isVisible As Boolean
        Public _isPrinted As Boolean
        Public _amount As Decimal
        Public _label As String
        Public _notes As String
    End Class

End Class
