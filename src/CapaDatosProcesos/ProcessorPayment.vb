Partial Public Class ProcessorPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _esCobro As Boolean
    Private _dialogos As IPosDialogs
    Private _activo As Boolean

    Private _importeCobro As Decimal
    Private _fecha As Date
    Private _referencia As String
    Private _importeDevuelto As Decimal
    Private _conLink As Boolean

    ''' <summary>
    ''' The BrabeRo WebLink enum, a different type from PaymentGatewayManager.TipoPasarela in
    ''' WebGatewayPayment.
    ''' </summary>
    Private _tipoPasarela As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType

End Class
