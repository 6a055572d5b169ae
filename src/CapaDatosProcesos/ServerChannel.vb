''' <summary>
''' A named channel with a read-only log. The nested EstadoCanal holds six independent status flags,
''' all False at creation.
''' </summary>
Public Class ServerChannel
  Public Class EstadoCanal
    Public Conectado As Boolean
    Public Autenticado As Boolean
    Public Enviando As Boolean
    Public Recibiendo As Boolean
    Public Cerrado As Boolean
    Public ConError As Boolean
  End Class

  Private ReadOnly _log As CapaUtil.ILog
  Private ReadOnly _nombre As String

End Class
