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

    ''' <summary>
    ''' Whether the refund's cash step may run on the terminal: True when the terminal has a cash day
    ''' (its last one, CashClosing.LeerUltimaCaja), of shift Turno when Turno is above 0; Texto gets its date.
    ''' False with no error when it has none, so the refund goes on without the cash step.
    ''' </summary>
    Public Shared Function ComprobarCajaTerminal(ByVal Terminal As Integer, ByRef Texto As String, ByRef Errores As String, ByVal Turno As Decimal) As Boolean
        Dim Fecha As Date
        Dim TurnoActivo As Integer
        If Not CashClosing.LeerUltimaCaja(Terminal, Fecha, TurnoActivo) Then Return False
        Texto = Fecha.ToShortDateString()
        Return Turno <= 0D OrElse TurnoActivo = Turno
    End Function

End Class
