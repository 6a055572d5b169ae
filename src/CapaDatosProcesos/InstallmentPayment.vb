Partial Public Class InstallmentPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _visible As Boolean

    Private _importeCheque As Decimal
    Private _importeNeto As Decimal

    Private _fecha As Date

    Private _dialogos As IPosDialogs
    Private _esDevolucion As Boolean

    'Cambio
    Private _formaPagoCambio As CapaDatos.DsParametrosTpv.FormasDePagoRow

#Region "Sobre la cadena"

    'Cambio en otra forma de pago
    Private _cantidadCambio As Decimal                  'Cantidad del cambio

    ''' <summary>
    ''' Kept with _cantidadCambio; this class stores the change method as a data row, not as an
    ''' IPaymentContext.
    ''' </summary>
    Private _descripcionCambio As String                'Descripcion del cambio

    Private _importeRestante As Decimal

#End Region

End Class
