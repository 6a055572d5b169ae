Public Class SyleNexHandler
  Implements IServerHandler
  ''' <summary>
  ''' Like DefaultServerHandler, it keeps its own SessionHolder.
  ''' </summary>
  Private _sesiones As SessionHolder
End Class
