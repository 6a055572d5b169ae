''' <summary>
''' Datos de un comentario. Point-of-sale counterpart of DatosConfiguracionComentario.
''' </summary>
Public Class DatosComentario
    Public Property Codigo As Decimal
    Public Property Nombre As String
End Class
