''' <summary>
''' Declared as an IProveedorDatos; keeps two strings, _conexion and _ruta.
''' </summary>
Public Class ProveedorDatosLocal
  Implements IProveedorDatos

  Private _conexion As String
  Private _ruta As String

End Class
