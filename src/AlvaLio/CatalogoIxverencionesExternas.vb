''' <summary>
''' Holds a catalog of products to offer and a flag for whether more than one can be chosen; the
''' catalog starts empty.
''' </summary>
Public Class CatalogoIxverencionesExternas
    Public Property EsMultiseleccion As Boolean = False
    Public Property Productos As IEnumerable(Of ProductoParaIxverenciones) = New List(Of ProductoParaIxverenciones)
End Class
