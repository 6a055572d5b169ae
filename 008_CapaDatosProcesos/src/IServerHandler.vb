Public Interface IServerHandler
  ''' <summary>
  ''' Receives the port and address along with the credentials; returns True when they are accepted.
  ''' </summary>
  Function Autenticar(ByVal usuario As String, ByVal clave As String, ByVal puerto As Integer, ByVal direccion As Uri) As Boolean
End Interface

Public Class DefaultServerHandler
  Implements IServerHandler
  Private _sesiones As SessionHolder
End Class
