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

    ''' <summary>
    ''' What the document's payments in that payment method amount to (0 when it has none).
    ''' </summary>
    Public Shared Function ImporteFormaPago(ByVal Cabecera As DocumentHeader, ByVal FormaPago As Decimal) As Decimal
        Dim Importe As Decimal = 0
        If Cabecera Is Nothing OrElse Cabecera.Lines Is Nothing Then Return Importe
        For Each Linea As PaymentMethodAmount In Cabecera.Lines
            If Linea._paymentMethod IsNot Nothing AndAlso Linea._paymentMethod.Codigo = FormaPago Then Importe += Linea._amount
        Next
        Return Importe
    End Function

End Class
