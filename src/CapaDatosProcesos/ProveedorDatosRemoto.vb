''' <summary>
''' Declared as an IProveedorDatos; keeps a single string, _conexion.
''' </summary>
Public Class ProveedorDatosRemoto
  Implements IProveedorDatos

  Private _conexion As String

End Class
