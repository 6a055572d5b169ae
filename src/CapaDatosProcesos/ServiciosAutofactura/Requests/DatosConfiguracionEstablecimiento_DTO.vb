Imports PaymentGatewayManager
Imports System.ComponentModel.DataAnnotations


Namespace ServiciosAutofactura.Requests
''' <summary>
''' Datos de los establecimientos.
''' </summary>
<Serializable>
Public Class DatosConfiguracionEstablecimiento_DTO
    ''' <summary>
    ''' Nombre del establecimiento.
    ''' </summary>
    Public Property Name As String

    ''' <summary>
    ''' Logo del establecimiento.
    ''' </summary>
    Public LogoImage As UploadImage_DTO

    ''' <summary>
    ''' Informacion del producto de la pos
    ''' </summary>    
    Public Property PosData As PosData_DTO
End Class
End Namespace
