' Declares the state of an IPaymentContext payment method: movement amounts, change and active
' flags, dialogs, a refund flag and a reference text.
Partial Public Class ManualPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    'Permitir Cambiar
    Private _permitirCambiar As Boolean

    Private _activo As Boolean

    'De sistema
    Private _dialogos As IPosDialogs

    Private _esDevolucion As Boolean
    Private _referencia As String

End Class
