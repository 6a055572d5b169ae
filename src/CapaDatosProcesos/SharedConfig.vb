''' <summary>
''' WebSocketClient subtype keeping a protected WS_Session for derived classes.
''' </summary>
Public Class SharedConfig
  Inherits WebSocketClient
#Region " --- Miembros ---"
  Protected _Session As CapaDatosProcesos.WebSocketServer_API.WS_Session
#End Region

End Class
