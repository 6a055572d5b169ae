Namespace ServiciosAutofactura.Requests
''' <summary>
''' Request para subir la configuracion del establecimiento
''' </summary>
<Serializable>
Public Class RequestUploadConfiguration
    ''' <summary>
    ''' datos del establecimiento
    ''' </summary>
    Public Property Establishment As DatosConfiguracionEstablecimiento_DTO
End Class
End Namespace
