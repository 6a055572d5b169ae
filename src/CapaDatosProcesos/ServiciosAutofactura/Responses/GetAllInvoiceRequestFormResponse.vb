Imports PaymentGatewayManager
Imports System.ComponentModel.DataAnnotations

Namespace ServiciosAutofactura.Responses
''' <summary>
''' Modelo de respuesta de el servicio getllinvoicerequestform
''' </summary>
<Serializable>
Public Class GetAllInvoiceRequestFormResponse
    ''' <summary>
    ''' Mensaje de error en caso que haya
    ''' </summary>
    Public Property ErrorMessage As String

    ''' <summary>
    ''' Solicitudes de facturas simplificadas.
    ''' </summary>
    Public Property SolicitudFacturaSubstitutivas As IEnumerable(Of SolicitudFacturaSubstitutiva)
End Class
End Namespace
