Imports CapaDatos
Imports CapaDatos.Utiles.Stocks
Imports CapaDatos_Gestion
Imports DominioCustomerAndFood_TPV

''' <summary>
''' Para gestionar el proceso de pago con tarjeta de crédito para recua
''' </summary>
''' <remarks></remarks>
Partial Public Class PaylinkSaleFlow
    Implements PaymentBase


    ''' <summary>
    ''' New sets Completed to False, so IsFinished is False until a completed result carries a
    ''' reference, card number or merchant id.
    ''' </summary>
    Private requestData As PaymentGatewayManager.PaymentData
    Private responseData As PaymentGatewayManager.PaymentData
    Private lastData As PaymentGatewayManager.PaymentData


    Private isRunning As Boolean
    Private isCancelled As Boolean

    Private gateway As IPaymentGateway
    Private mustRegisterOrder As Boolean 'igual a true si previamente debe registrar pedido
    Private messageEmitter As CapaUtil.IEmisorMensajes
    Private configRow As DsConfigPasarelaPago.Config_VisaPaylinkRow

    Private printerRow As DsImpresoras.ImpresorasRow
    Private isDisposed As Boolean

End Class
