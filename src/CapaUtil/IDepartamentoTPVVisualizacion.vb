''' <summary>
''' Display contract for a department button: description, OLE-integer colours, border, image and
''' DataRow, plus EstablecerPropiedades taking another such instance.
''' </summary>
Public Interface IDepartamentoTPVVisualizacion
    Property Descripcion() As String
    Property ColorFondoOLE() As Integer
    Property ColorLetraOLE() As Integer
    Property drDatos() As DataRow
    Property Imagen() As Image
    Property TamanyoBorde() As Integer
    Property ColorBordeOLE() As Integer
    Property SoyBoton() As Boolean
    Sub EstablecerPropiedades(ByVal iDep As IDepartamentoTPVVisualizacion)
End Interface
