Imports DominioCustomerAndFood_Shared
''' <summary>
''' Menu data as one structure: departments and families, items, supplement and comment groups, set
''' menus and the surcharge.
''' </summary>
Public Class EstructuraConfiguracionCarta_VB

    Public Property CodigoPerfilArticulos As Integer
    ''' <summary>
    ''' Lista de los departamentos y familias de la carta
    ''' </summary>
    ''' <returns></returns>
    Public Property Departamentos As IEnumerable(Of DatosDepartamento)
    Public Property Articulos As IEnumerable(Of DatosArticulo)
    Public Property Suplementos As IEnumerable(Of DatosAgrupacionSuplementos)
    Public Property Comentarios As IEnumerable(Of DatosAgrupacionComentarios)
    ''' <summary>
    ''' Menús de la carta
    ''' </summary>
    ''' <returns></returns>
    Public Property Menus As IEnumerable(Of DatosMenu)
    ''' <summary>
    ''' Recargo en % que se aplicará en los artículos. Se suele utilizar al pasar de modo autoservicio a mesa
    ''' </summary>
    ''' <returns></returns>
    Public Property RecargoSalon As Decimal
    Public Property PermitirPreciosZero As Boolean
End Class
