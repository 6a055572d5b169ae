''' <summary>
''' Display contract for a PLU button: three graphic text lines, description, OLE-integer colours
''' for border, background, text, price and subtitle, an image path and Image, and the DataRow
''' behind it.
''' </summary>
Public Interface IPluTPVVisualizacion
    Property LinGraf1 As String
    Property LinGraf2 As String
    Property LinGraf3 As String
    Property Descripcion As String
    Property TamanyoBorde() As Integer
    Property ColorBordeOLE() As Integer
    Property ColorFondoOLE() As Integer
    Property ColorLetraOLE() As Integer
    Property ColorLetraPrecioOLE() As Integer
    Property ColorSubtituloOLE() As Integer
    Property RutaImagen() As String
    ''' <summary>
    ''' Price is a String here, unlike the Decimal Precio of IOpcionesTPVVisualizacion.
    ''' </summary>
    Property Precio() As String
    Property drDatos() As DataRow
    Property Imagen() As Image
    Property SoyBoton As Boolean
    Sub EstablecerPropiedadesPLU(ByVal iplu As IPluTPVVisualizacion)
End Interface
