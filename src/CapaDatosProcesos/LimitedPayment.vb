' Declares the state of an IPaymentContext payment method: movement amounts, flags, a prize
' amount, a date, an optional limit, terminal configuration and a sales document.
Partial Public Class LimitedPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _visible As Boolean

    'Ganador
    Private _importePremio As Decimal
    Private _fecha As Date
    ''' <summary>
    ''' Nullable, so no value is distinct from a limit of zero.
    ''' </summary>
    Private _importeLimite As Decimal?

    'Cumulo
    Private _configuracion As PosTerminalConfig
    Private _documento As SalesDocumentBase

End Class
