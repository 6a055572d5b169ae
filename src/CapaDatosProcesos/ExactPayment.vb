' Declares the state of an IPaymentContext payment method with a fixed change permission.
Partial Public Class ExactPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    ''' <summary>
    ''' Constant True, unlike TicketPayment's False and CashPayment's per-method setting.
    ''' </summary>
    Private Const PermitirCambio As Boolean = True
    Private _tipoEspecial As CapaUtil.ModTiposTpv.TiposFPEspeciales
    Private _activo As Boolean

    'De Sistema
    Private _dialogos As IPosDialogs

End Class
