''' <summary>
''' Error-logging contract with two implementations: DefaultErrorLogger writes through Trace, and
''' FileErrorLogger appends dated lines to a file. In both, ObtenerInstancia returns the logger
''' itself.
''' </summary>
Public Interface AppSettings2
  Sub RegistrarError(ByVal ex As Exception, ByVal mensaje As String)
  Function ObtenerInstancia() As Object
End Interface

Public Class DefaultErrorLogger
  Implements AppSettings2
  Private Shared _lock As Object
  Private Shared _inicializado As Boolean
  Private Shared _activo As Boolean

  ''' <summary>
  ''' Hands the error to the process's trace listeners.
  ''' </summary>
  Public Sub RegistrarError(ByVal ex As Exception, ByVal mensaje As String) Implements AppSettings2.RegistrarError
    ' A null exception becomes an empty string, so only "mensaje: " is traced.
    Trace.TraceError("{0}: {1}", mensaje, If(ex Is Nothing, "", ex.ToString()))
  End Sub

  Public Function ObtenerInstancia() As Object Implements AppSettings2.ObtenerInstancia
    Return Me
  End Function
End Class

Public Class FileErrorLogger
  Implements AppSettings2
  Private _rutaFichero As String
  Private Shared _lock As Object

  Public Sub New(ByVal rutaFichero As String)
    _rutaFichero = rutaFichero
  End Sub

  ''' <summary>
  ''' Adds a dated line with the message and the exception to the file.
  ''' </summary>
  Public Sub RegistrarError(ByVal ex As Exception, ByVal mensaje As String) Implements AppSettings2.RegistrarError
    ' The lock is the FileErrorLogger type, which every instance shares, so within the process two
    ' FileErrorLogger objects never write at once, even to different files.
    SyncLock GetType(FileErrorLogger)
      ' True appends. Each entry is the date and 24-hour time, then the message, the exception
      ' text and a CRLF.
      My.Computer.FileSystem.WriteAllText(_rutaFichero, String.Format("{0:dd/MM/yyyy HH:mm:ss} {1}: {2}{3}", Date.Now, mensaje, If(ex Is Nothing, "", ex.ToString()), vbCrLf), True)
    End SyncLock
  End Sub

  Public Function ObtenerInstancia() As Object Implements AppSettings2.ObtenerInstancia
    Return Me
  End Function
End Class
