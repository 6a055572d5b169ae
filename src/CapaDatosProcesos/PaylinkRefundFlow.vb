' Holds the state of a card refund run through an IPaymentGateway: request, response and latest
' PaymentData, running and cancelled flags, a message emitter, gateway configuration and printer
' rows, an order-registration flag, and a disposed flag.
Imports CapaDatos

''' <summary>
''' Manejo de las devoluciones de pago con visapaylink
''' </summary>
''' <remarks></remarks>
Public Partial Class PaylinkRefundFlow
    Implements PaymentBase

    Private requestData As PaymentGatewayManager.PaymentData
    Private responseData As PaymentGatewayManager.PaymentData
    Private lastData As PaymentGatewayManager.PaymentData

    Private isRunning As Boolean
    Private isCancelled As Boolean
    Private messageEmitter As CapaUtil.IEmisorMensajes

    Private configRow As DsConfigPasarelaPago.Config_VisaPaylinkRow
    Private printerRow As DsImpresoras.ImpresorasRow
    Private gateway As IPaymentGateway
    Private mustRegisterOrder As Boolean
    Private isDisposed As Boolean
End Class
