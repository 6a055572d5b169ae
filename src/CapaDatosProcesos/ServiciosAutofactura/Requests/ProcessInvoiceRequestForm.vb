Imports PaymentGatewayManager

Namespace ServiciosAutofactura.Requests
''' <summary>
''' Solicitud que vamos a tratar
''' </summary>
<Serializable>
Public Class ProcessInvoiceRequestForm
    ''' <summary>
    ''' Serie de la factura simplificada
    ''' </summary>
    Public Property SerieFacturaSimplificada As String

    ''' <summary>
    ''' Numero de la factura simplificada
    ''' </summary>
    Public Property NumeroFacturaSimplificada As String

    ''' <summary>
    ''' Mensaje de error al procesar la solicitud
    ''' </summary>
    Public Property MensajeErrorAlProcesar As String
End Class
End Namespace
