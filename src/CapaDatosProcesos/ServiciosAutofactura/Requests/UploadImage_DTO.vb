Imports System.ComponentModel.DataAnnotations

Namespace ServiciosAutofactura.Requests
''' <summary>
''' DTO para subir una imagen
''' </summary>
<Serializable>
Public Class UploadImage_DTO
    ''' <summary>
    ''' Logo en array de bytes
    ''' </summary>
    Public Property FileContent As Byte()
End Class
End Namespace
