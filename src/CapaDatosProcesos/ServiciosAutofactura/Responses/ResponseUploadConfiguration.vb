Namespace ServiciosAutofactura.Responses
''' <summary>
''' Response de la carga de la configuracion de la empresa
''' </summary>
<Serializable>
Public Class ResponseUploadConfiguration
    ''' <summary>
    ''' Error text returned by the configuration upload, if there is any.
    ''' </summary>
    Public Property ErrorMessage As String
End Class
End Namespace
