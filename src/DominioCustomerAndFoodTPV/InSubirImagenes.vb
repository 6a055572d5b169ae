''' <summary>
''' TPV-side image upload request and reply. ClienteConexion copies the request into the API's types
''' and fills only UrlBase in the reply.
''' </summary>
Public Class InSubirImagenes
    Public Property NombreBaseImagen As String
    Public Property Imagenes As List(Of InSubirImagenes_Imagen)
    Public Property BorrarImagenesAnteriores As Boolean
End Class
Public Class InSubirImagenes_Imagen
    Public Property Ancho As Integer
    Public Property Bytes As Byte()
End Class
<Serializable>
Public Class RespuestaSubirImagenes
    Public Property UrlBase As String
End Class
