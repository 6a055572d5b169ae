' Declares the state of an IPaymentContext payment method: movement amounts, change and refund
' flags, dialogs, date settings and the terminal payment-method row it builds on.
Partial Public Class CardPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _importeCambio As Decimal
    Private _esDevolucion As Boolean

    'De sistema
    Private _dialogos As IPosDialogs

    Private _fecha As Date
    Private _fechaActualizable As Boolean

    Private _formaPagoBase As CapaDatos.DsParametrosTpv.FormasDePagoRow

End Class
