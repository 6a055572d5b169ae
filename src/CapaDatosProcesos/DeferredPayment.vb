Partial Public Class DeferredPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _visible As Boolean

    Private _aplazado As Boolean

    Private _dialogos As IPosDialogs
    Private _enCurso As Boolean

    Private _importeEntregado As Decimal
    Private _fecha As Date

    Private _fechaActualizable As Boolean      'Fecha Actualizable?

    'Neto (Desglose especial)
    Private _netoTexto As String

    'Neto (Desglose especial)
    Private _neto As Decimal

    'Cambio en otra forma de pago
    Private _descripcionCambio As String                   'Descripción del Cambio
    ''' <summary>
    ''' Typed as the interface, while InstallmentPayment keeps its change method as a
    ''' FormasDePagoRow.
    ''' </summary>
    Private _formaPagoCambio As IPaymentContext            'Forma de pago del Cambio

End Class
