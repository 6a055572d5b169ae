' Declares the state of an IPaymentContext payment method: movement amounts, a special payment
' type, import and active flags, dialogs and ticket-import data.
Partial Public Class CreditPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String
    Private _esCobro As Boolean

    'Import
    Private _tipoEspecial As CapaUtil.ModTiposTpv.TiposFPEspeciales
    Private _importado As Boolean

    Private _activo As Boolean

    'De sistema
    Private _dialogos As IPosDialogs

    'Es Importar ticket
    Private _esImportarTicket As Boolean
    Private _numeroTicket As String
    ''' <summary>
    ''' Typed as the interface itself, so it can hold any other payment method.
    ''' </summary>
    Private _formaPagoTicket As IPaymentContext

End Class
