''' <summary>
''' Holds the display values required by IDepartamentoTPVVisualizacion as plain auto-properties and
''' can copy them from any other implementation.
''' </summary>
Public Class DepartamentoTpvVisuaizacionNeutro
    Implements IDepartamentoTPVVisualizacion

    Public Property ColorFondoOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorFondoOLE
    Public Property ColorLetraOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorLetraOLE
    Public Property Descripcion() As String Implements IDepartamentoTPVVisualizacion.Descripcion
    Public Property drDatos() As System.Data.DataRow Implements IDepartamentoTPVVisualizacion.drDatos
    Public Property Imagen() As System.Drawing.Image Implements IDepartamentoTPVVisualizacion.Imagen

    Public Property TamanyoBorde() As Integer Implements IDepartamentoTPVVisualizacion.TamanyoBorde
    Public Property ColorBordeOLE() As Integer Implements IDepartamentoTPVVisualizacion.ColorBordeOLE

    Public Property SoyBoton() As Boolean Implements IDepartamentoTPVVisualizacion.SoyBoton

    ''' <summary>
    ''' Copies seven of the eight properties from iDep; SoyBoton is not copied and keeps its current
    ''' value. DataRow and Image are reference types, so both objects share the same row and image
    ''' afterwards.
    ''' </summary>
    Public Sub EstablecerPropiedades(ByVal iDep As IDepartamentoTPVVisualizacion) Implements IDepartamentoTPVVisualizacion.EstablecerPropiedades
        Me.ColorFondoOLE = iDep.ColorFondoOLE
        Me.ColorLetraOLE = iDep.ColorLetraOLE
        Me.Descripcion = iDep.Descripcion
        Me.drDatos = iDep.drDatos
        Me.Imagen = iDep.Imagen
        Me.ColorBordeOLE = iDep.ColorBordeOLE
        Me.TamanyoBorde = iDep.TamanyoBorde
    End Sub
End Class
