''' <summary>
''' Copy of an IOpcionesTPVVisualizacion's display settings, holding the values apart from the
''' source.
''' </summary>
Public Class OpcionesTpvVisuaizacionNeutro
    Implements IOpcionesTPVVisualizacion


    Public Property Descripcion As String Implements IOpcionesTPVVisualizacion.Descripcion

    Public Property Precio As Decimal Implements IOpcionesTPVVisualizacion.Precio

    Public Property ColorFondo As Color Implements IOpcionesTPVVisualizacion.ColorFondo

    Public Property ColorRedonda As Color Implements IOpcionesTPVVisualizacion.ColorRedonda

    Public Property ColorCirculoSeleccionado As Color Implements IOpcionesTPVVisualizacion.ColorCirculoSeleccionado

    Public Property ColorLetra As Color Implements IOpcionesTPVVisualizacion.ColorLetra

    Public Property ColorPrecio As Color Implements IOpcionesTPVVisualizacion.ColorPrecio

    Public Property ColorFondoPrecio As Color Implements IOpcionesTPVVisualizacion.ColorFondoPrecio

    Public Property MantenerSeleccion As Boolean Implements IOpcionesTPVVisualizacion.MantenerSeleccion

    Public Property Seleccionado As Boolean Implements IOpcionesTPVVisualizacion.Seleccionado

    Public Property drDatos As DataRow Implements IOpcionesTPVVisualizacion.drDatos

    Public Sub New(ByVal iOpc As IOpcionesTPVVisualizacion)
        ' Reads every display setting from iOpc at construction; iOpc is read directly, so passing
        ' Nothing throws.
        EstablecerPropiedades(iOpc)
    End Sub

    ''' <summary>
    ''' Leaves all properties at their type defaults: Nothing text and row, price 0, Color.Empty
    ''' colours and False flags.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Colors, Decimal and Boolean are value types and are copied, and strings cannot change, so
    ''' later changes to the source do not reach this copy.
    ''' </summary>
    Public Sub EstablecerPropiedades(ByVal iOpc As IOpcionesTPVVisualizacion) Implements IOpcionesTPVVisualizacion.EstablecerPropiedades
        Me._Descripcion = iOpc.Descripcion
        Me._Precio = iOpc.Precio
        Me._ColorFondo = iOpc.ColorFondo
        Me._ColorRedonda = iOpc.ColorRedonda
        ' The CObj calls are late-bound and resolve the member on iOpc's runtime type, so a type
        ' without it fails only when this line runs.
        Me._ColorCirculoSeleccionado = CObj(iOpc).ColorCirculoSeleccionado
        Me._ColorLetra = iOpc.ColorLetra
        Me._ColorPrecio = CObj(iOpc).ColorPrecio
        Me._ColorFondoPrecio = CObj(iOpc).ColorFondoPrecio
        Me._MantenerSeleccion = iOpc.MantenerSeleccion
        Me._Seleccionado = iOpc.Seleccionado
        ' Shared reference; the copy and the source point at the same DataRow.
        Me._drDatos = iOpc.drDatos
    End Sub
End Class
