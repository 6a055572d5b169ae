''' <summary>
''' Contract for a switchable logger that collects messages, formatted or plain, and can clear them.
''' </summary>
Public Interface ILog

    Sub AnyadirMensaje(ByVal Mensaje As String)
    Sub AnyadirMensaje(ByVal format As String, ByVal ParamArray args() As Object)
    Sub Borrar()
    Property MaxMensajes As Integer
    Sub Activar()
    Sub Desactivar()
    ReadOnly Property Activo As Boolean

End Interface
