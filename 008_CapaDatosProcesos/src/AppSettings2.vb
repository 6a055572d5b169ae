Public Interface AppSettings2
  Sub RegistrarError(ByVal ex As Exception, ByVal mensaje As String)
  Function ObtenerInstancia() As Object
End Interface

''' <summary>
''' All state is Shared, so every instance sees the same flags.
''' </summary>
Public Class DefaultErrorLogger
  Implements AppSettings2
  Private Shared _lock As Object
  Private Shared _inicializado As Boolean
  Private Shared _activo As Boolean
End Class

''' <summary>
''' The file path is per instance while the lock field is Shared.
''' </summary>
Public Class FileErrorLogger
  Implements AppSettings2
  Private _rutaFichero As String
  Private Shared _lock As Object
End Class
