Partial Public Class CashPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    ''' <summary>
    ''' Per instance here, unlike the constant in ExactPayment and TicketPayment.
    ''' </summary>
    Private _permitirCambio As Boolean      'Permitir Cambio. Generalmente se puede cambiar.

    Private _fechaActualizable As Boolean      'Fecha Actualizable?

End Class
