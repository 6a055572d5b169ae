Partial Public Class VoucherPayment2
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _visible As Boolean

    'Permitir cambio en la cantidad de la fila / cancelación
    Private _permitirCancelar As Boolean

    ''' <summary>
    ''' Holds the document object itself, not a copy of its values.
    ''' </summary>
    Private _documento As SalesDocumentBase
    Private _cliente As String

End Class
