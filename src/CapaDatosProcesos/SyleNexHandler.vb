Public Class SyleNexHandler
  Implements IServerHandler
  ''' <summary>
  ''' Like DefaultServerHandler, it keeps its own SessionHolder.
  ''' </summary>
  Private _sesiones As SessionHolder

  ''' <summary>
  ''' The Customer and Food app signs in as one of the users of its server's port.
  ''' </summary>
  Public Function Autenticar(ByVal usuario As String, ByVal clave As String, ByVal puerto As Integer, ByVal direccion As Uri) As Boolean Implements IServerHandler.Autenticar
    Return New DefaultServerHandler().Autenticar(usuario, clave, puerto, direccion)
  End Function
End Class
