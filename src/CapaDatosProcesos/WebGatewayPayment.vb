Imports CapaDatos

Partial Public Class WebGatewayPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    'Pasarela
    Private _usaPasarela As Boolean
    ''' <summary>
    ''' The manager here is GatewayManager, while the type enum comes from PaymentGatewayManager.
    ''' </summary>
    Private _pasarela As GatewayManager
    Private _tipoPasarela As PaymentGatewayManager.TipoPasarela
    Private _idPasarela As String
    Private _pasarelaActiva As Boolean

    'Pago con Link
    Private _pagoConLink As Boolean

    'Información pasarela
    Private _importePasarela As Decimal

    'Permitir cambio
    Private _permitirCambio As Boolean

    'De sistema
    Private _dialogos As IPosDialogs

    'Se usa cuando es cobro web pendiente y la forma de pago de ese cobro es una TPV
    'Se le carga la componente correspondiente para hacer el pago.
    Private _formaPagoCobroWeb As IPaymentContext

End Class
