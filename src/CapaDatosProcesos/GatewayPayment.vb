' Declares the state of an IPaymentContext payment method that works through a
' PaymentGatewayManager: movement amounts, change and return-change settings, a format value, an
' active flag, a base payment-method row, date settings, dialogs and another payment method used
' for change.
Imports CapaDatos

Partial Public Class GatewayPayment
    Implements IPaymentContext

#Region "Declaraciones"

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean  'Permitir cambio

    Private _pasarelas As PaymentGatewayManager

    'Se puede dar vuelta
    Private _puedeDarVuelta As Boolean
    Private _conVuelta As Boolean
    Private _importeVuelta As Decimal
    Private _fecha As Date

    'Formato
    Private _formato As String
    Private _valorFormato As Decimal
    Private _activo As Boolean

    'Linea Efectivo (Base)
    Private _lineaEfectivo As DsParametrosTpv.FormasDePagoRow

    Private _fechaActualizable As Boolean  'Fecha Actualizable?

    Private _dialogos As IPosDialogs

    Private _formaPagoCambio As IPaymentContext

#End Region

End Class
