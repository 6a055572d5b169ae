''' <summary>
''' Plain data holders for a menu, with its article code and groups, and for a dish in a menu, with
''' its supplement, allergens and comment profile.
''' </summary>
Public Class DatosMenu

    Public Property Codigo As String

    Public Property CodigoArticulo As String

    Public Property Grupos As List(Of DatosGrupoMenu)

End Class

Public Class DatosPlatoMenu


    Public Property Codigo As Decimal


    Public Property Nombre As String


    Public Property Descripcion As String


    Public Property RutaImagen As String


    Public Property Suplemento As Double


    Public Property Alergenos As List(Of DatosAlergeno)


    Public Property InformacionAdicional As String


    Public Property PerfilAgrupacionesComentarios As Decimal


    ''' <summary>
    ''' Decimal here, unlike the String CodigoArticulo on DatosMenu.
    ''' </summary>
    Public Property CodigoArticulo As Decimal
End Class
