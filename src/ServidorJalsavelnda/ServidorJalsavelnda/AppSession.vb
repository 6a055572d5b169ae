' Extends the WebSocket session with an encrypted session string plus read-only Salon, Mesa,
' Codigo_local and ModoLectura values.
Namespace ServidorJalsavelnda
<Serializable>
Public Class AppSession
    Inherits CapaDatosProcesos.WebSocketServer_API.WS_Session
    Private _sessionCifrada As String
    Public Property session_cifrada As String
        Get
            ' Two-argument If returns the service value unless it is Nothing, so the value stored
            ' by the setter is read back only in that case.
            Return If(CapaDatosProcesos.WebSocketServer_API.RecuperarVariableDesdeServicio, _sessionCifrada)
        End Get
        Set(value As String)
            _sessionCifrada = value
        End Set
    End Property
    Public ReadOnly Property Salon As Integer
    Public ReadOnly Property Mesa As Integer
    Public Const CodigoLocalPorDefecto As String = "-<--AAA-->-"
    Public ReadOnly Property Codigo_local As String
    Public ReadOnly Property ModoLectura As Boolean
End Class
End Namespace
