' Declares the state of an IPaymentContext payment method that keeps rounding data, a rounded
' amount and a difference beside its amounts, flags, date and reference.
Partial Public Class RefundPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _visible As Boolean

    'Redondeo
    Private _redondeo As Decimal
    Private _importeRedondeado As Decimal
    Private _fecha As Date
    Private _diferencia As Decimal
    Private _referencia As String

End Class
