Imports PaymentGatewayManager

Namespace ServiciosAutofactura.Requests
''' <summary>
''' Peticon para los servicios processAllinvicerequestform
''' </summary>
<Serializable>
Public Class ProcessAllInvoiceRequestFormRequest
    ''' <summary>
    ''' Solicitudes que se han resuelto.
    ''' </summary>
    Public Property InvoiceRequestForms As IEnumerable(Of ProcessInvoiceRequestForm)
End Class
End Namespace
