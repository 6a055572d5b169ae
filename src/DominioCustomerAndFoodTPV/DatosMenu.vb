Imports System.Collections.Generic

''' <summary>
''' Suplementos starts as an empty list, so entries can be added without a null check.
''' </summary>
Public Class DatosAgrupacionSuplementos
    Public Property Codigo As Decimal
    Public Property Nombre As String
    Public Property Suplementos As New List(Of DatosSuplemento)
End Class

''' <summary>
''' Información de un artículo
''' </summary>
Public Class DatosArticulo
    ''' <summary>
    ''' Unlike Suplementos above, the list properties here start as Nothing until assigned, so
    ''' check before iterating.
    ''' </summary>
    Public Property Codigo As Decimal
    Public Property Codigo_Departamento As Decimal
    Public Property Nombre As String
    Public Property Descripcion As String
    ''' <summary>
    ''' Decimal here, while portion prices are Double; convert explicitly when comparing or
    ''' summing them.
    ''' </summary>
    Public Property Precio As Decimal
    Public Property PrecioOferta As Decimal
    Public Property Descuento As Decimal
    Public Property RutaImagen As String
    Public Property Alergenos As List(Of DatosAlergeno)
    Public Property InformacionAdicional As String
    ''' <summary>
    ''' Several supplement profiles can apply to one article, but only one comment profile.
    ''' </summary>
    Public Property CodigosPerfilesSuplementos As List(Of Decimal)
    Public Property CodigoPerfilComentarios As Decimal
    Public Property ForzarComentarioLibre As Boolean
    Public Property Menu As Decimal
    ''' <summary>
    ''' Each portion points back to its article through CodigoArticulo, alongside its own
    ''' CodigoProporcion.
    ''' </summary>
    Public Property Proporciones As List(Of DatosArticulo_Proporcion)
End Class

''' <summary>
''' Datos de una proporción de un artículo
''' </summary>
''' <remarks>Pueden darse varias para un mismo artículo</remarks>
Public Class DatosArticulo_Proporcion
    ''' <summary>
    ''' Código del artículo asociado
    ''' </summary>
    Public Property CodigoArticulo As Decimal

    ''' <summary>
    ''' Código de la proporción
    ''' </summary>
    Public Property CodigoProporcion As Decimal

    ''' <summary>
    ''' Descripcion
    ''' </summary>
    Public Property Descripcion As String

    ''' <summary>
    ''' Precio
    ''' </summary>
    Public Property Precio As Double

    ''' <summary>
    ''' Precio oferta
    ''' </summary>
    Public Property PrecioOferta As Double

    ''' <summary>
    ''' Descuento
    ''' </summary>
    Public Property Descuento As Double
End Class

''' <summary>
''' Datos de la agrupación de comentarios.
''' </summary>
Public Class DatosAgrupacionComentarios

    ''' <summary>
    ''' Código del perfil al que pertenece la agrupación de los comentarios
    ''' </summary>
    Public Property CodigoPerfil As Decimal

    ''' <summary>
    ''' Código de la agrupación de los comentarios
    ''' </summary>
    Public Property CodigoGrupo As Decimal

    ''' <summary>
    ''' Nombre del grupo de comentarios
    ''' </summary>
    Public Property Nombre As String

    ''' <summary>
    ''' Lista de comentarios
    ''' </summary>
    Public Property Comentarios As List(Of DatosComentario)
End Class
