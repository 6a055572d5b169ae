''' <summary>
''' Display contract for a selectable option tile, using a Decimal price and System.Drawing Color
''' values rather than OLE integers, plus selection flags and its backing DataRow.
''' </summary>
Public Interface IOpcionesTPVVisualizacion
    Property Descripcion() As String
    Property Precio() As Decimal
    Property ColorFondo() As Color
    Property ColorRedonda() As Color
    Property ColorLetra() As Color
    Property ColorCirculoSeleccionado() As Color
    Property ColorPrecio() As Color
    Property ColorFondoPrecio() As Color
    Property MantenerSeleccion() As Boolean
    Property Seleccionado() As Boolean
    Property drDatos() As DataRow
    Sub EstablecerPropiedades(ByVal iDep As IOpcionesTPVVisualizacion)
End Interface
