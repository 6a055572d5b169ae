' Serializable notification record holding an id, title and message text.
Namespace ServidorNotificacionesReloj
<Serializable()>
Public Class WS_Notificacion

    Public Property id As Integer

    Public Property titulo As String

    Public Property mensaje As String

End Class
End Namespace
