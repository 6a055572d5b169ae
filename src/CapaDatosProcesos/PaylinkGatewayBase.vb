' Abstract base for a card-payment terminal gateway. It keeps the gateway's configuration row, the
' printer row, a message emitter and a log for derived classes to use. It also holds three
' separate payment-data slots and two state flags. Each subclass must supply the Response and
' IsReady members, Initialize, and both forms of FormatRequest and FormatReceipt: one built from a
' live transaction, the other from a history row. Subclasses must also supply PrintReceipt.
Partial Public MustInherit Class PaylinkGatewayBase

    Implements IDisposable

    Private _paymentData As PaymentGatewayManager.PaymentData
    Private _pendingPaymentData As PaymentGatewayManager.PaymentData
    Private _lastPaymentData As PaymentGatewayManager.PaymentData

    Protected ReadOnly _config As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow

    Protected ReadOnly _printer As CapaDatos.DsImpresoras.ImpresorasRow
    Protected ReadOnly _messageEmitter As CapaUtil.IEmisorMensajes

    Protected _response As IPaymentGateway

    Private _disposedValue As Boolean

    Protected _log As CapaUtil.ILog

    Private _initialized As Boolean
    Private _processing As Boolean

#Region "config base"
    Public MustOverride Property Response As IPaymentGateway

    Public MustOverride ReadOnly Property IsReady As Boolean

    Public MustOverride Function FormatRequest(transaccion As PaymentGatewayManager.PaymentData) As String

    Public MustOverride Function FormatRequest(historico As CapaDatos.DsVisaHistorico.Visa_HistoricoRow) As String

    Public MustOverride Function FormatReceipt(transaccion As PaymentGatewayManager.PaymentData) As String

    Public MustOverride Function FormatReceipt(historico As CapaDatos.DsVisaHistorico.Visa_HistoricoRow) As String

    Public MustOverride Sub PrintReceipt(Impresora As CapaDatos.DsImpresoras.ImpresorasRow, Configuracion As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow, Transaccion As PaymentGatewayManager.PaymentData, Opcional As Boolean)

    Protected MustOverride Sub Initialize()

#End Region

    Private Protected Property IsEnabled As Boolean

    Public Enum PaylinkStatus

        Idle = 0
        Requested = 1
        Approved = 2
        Denied = 3
        Cancelled = 4
        Failed = 5
        TimedOut = 6
        Completed = 7

    End Enum


    ''' <summary>
    ''' Only records that the instance is disposed; an override must do any cleanup of its own.
    ''' </summary>
    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        _disposedValue = True
    End Sub

End Class
