' Declares the state of an IPaymentContext payment method: movement amounts, change and visibility
' flags, dialogs, a date, net entry values, a terminal configuration, a related sales document and
' a document type.
Partial Public Class DocumentPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    Private _permitirCambio As Boolean
    Private _visible As Boolean

    'De sistema
    Private _dialogos As IPosDialogs
    Private _importeTalon As Decimal

    Private _fecha As Date
    Private _esDevolucion As Boolean

    'Neto Apunte
    Private _netoApunte As Decimal
    ''' <summary>
    ''' Base, tax and total are held separately from the net entry amount above.
    ''' </summary>
    Private _netoBase As Decimal
    Private _netoImpuesto As Decimal
    Private _netoTotal As Decimal

    'Talón
    Private _talon As PosTerminalConfig

    'Cambio por este Talón
    Private _documentoCambio As SalesDocumentBase

    'Tipo Documento
    Private _tipoDocumento As CapaUtil.ModTiposTpv.TiposDocumento

End Class
