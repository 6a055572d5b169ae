Partial Public Class TerminalPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    'Codigo Autorizacion
    Private _pedirCodigo As Boolean
    Private _pinPad As PinPadClient

    Private _esCobro As Boolean

    Private _dialogos As IPosDialogs

    Private _conPropina As Boolean
    Private _importeOperacion As Decimal

    Private _fecha As Date
    Private _autorizacion As String
    Private _importeAutorizado As Decimal

    Private _enCurso As Boolean

    'Se usa cuando es cobro web pendiente y la forma de pago de ese cobro es una TPV
    Private _formaPagoCobroWeb As IPaymentContext

End Class
