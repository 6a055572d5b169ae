''' <summary>
''' Datos del establecimiento. Point-of-sale counterpart of DatosConfiguracionEstablecimiento.
''' </summary>
Public Class DatosEstablecimiento
    Public Property Nombre As String
    Public Property RazonSocial As String
    Public Property Direccion As String
    Public Property Nif As String
    Public Property TelefonoContacto As String
    Public Property EmailContacto As String
    Public Property Url_WebEstablecimiento As Uri
    Public Property Url_CondicionesCompra As Uri
    ''' <summary>
    ''' Maps to and from Url_FotoPortada on the cloud side, the one field whose name differs between
    ''' the two structures.
    ''' </summary>
    Public Property UrlFoto_Portada As String
    Public Property Latitud As Double
    Public Property Longitud As Double
    Public Property RadioPermitidoEnMetros As Integer
End Class
