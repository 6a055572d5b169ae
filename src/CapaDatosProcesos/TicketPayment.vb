' Declares the state of an IPaymentContext payment method: movement and coupon amounts, a special
' type, a coupon code, an imported amount, dialogs and collection and validation flags.
Partial Public Class TicketPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _importeCupon As Decimal
    Private _descripcion As String

    ''' <summary>
    ''' Constant False, unlike ExactPayment's True.
    ''' </summary>
    Private Const PermitirCambio As Boolean = False
    Private _tipoEspecial As CapaUtil.ModTiposTpv.TiposFPEspeciales
    Private _codigoCupon As String

    'Import
    Private _importeImportado As Decimal
    Private _importado As Boolean

    'De sistema
    Private _dialogos As IPosDialogs

    Private _esCobro As Boolean
    Private _validado As Boolean

End Class
