''' <summary>
''' Data holder for a supplement tied to an article through CodigoArticulo, with its price stored as
''' Double, an image path, an allergen list and two behaviour flags.
''' </summary>
Public Class DatosSuplemento
    Public Property Codigo() As Decimal
    Public Property CodigoArticulo() As Decimal
    Public Property Nombre() As String
    Public Property Descripcion() As String
    Public Property Precio() As Double
    Public Property RutaImagen() As String
    Public Property Alergenos() As List(Of DatosAlergeno)
    Public Property InformacionAdicional() As String
    Public Property SuplementoIncluido() As Boolean
    Public Property ActuarComoComentario() As Boolean
End Class
