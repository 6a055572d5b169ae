Imports PaymentGatewayManager
Imports System.ComponentModel.DataAnnotations

Namespace ServiciosAutofactura.Responses
''' <summary>
''' Modelo de respuesta de el servicio processAllinvoicerequestform
''' </summary>
<Serializable>
Public Class ProcessAllInvoiceRequestFormResponse
    ''' <summary>
    ''' Mensaje de error en caso que haya
    ''' </summary>
    Public Property ErrorMessage As String

    ''' <summary>
    ''' Solicitudes de facturas simplificadas.
    ''' </summary>
    Public Property SolicitudFacturaSubstitutivasNoProcesadas As IEnumerable(Of SolicitudFacturaSubstitutiva)
End Class
End Namespace
