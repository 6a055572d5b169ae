''' <summary>
''' One client of the socket server and what it may do (written from RenverelSocketServer, the login command and ServiceStarter). The same thing
''' is named RenverelSocketSession in some callers.
''' </summary>
Public Class BdpSocketSession
    Implements IBdpSocketSessionInfo

    Public Sub New(ByVal ServerIp As String, ByVal ServerPort As Integer, ByVal ClientIp As String)
        Me.ServerIp = ServerIp
        Me.ServerPort = ServerPort
        Me.Ip = ClientIp
    End Sub

    Public ReadOnly Property ServerIp As String
    Public ReadOnly Property ServerPort As Integer
    Public Property SessionID As String Implements IBdpSocketSessionInfo.SessionID
    Public ReadOnly Property Ip As String Implements IBdpSocketSessionInfo.Ip
    Public ReadOnly Property Port As Integer Implements IBdpSocketSessionInfo.Port
        Get
            Return ServerPort
        End Get
    End Property
    Public Property Login As String Implements IBdpSocketSessionInfo.Login
    Public Property Password As String
    Public Property PasswordNeeded As Boolean
    Public Property AccessList As List(Of RenverelSocketSessionAccessItem)
    Public Property UseEncryptedAccess As Boolean
    Public Property EncryptedAccess As Dictionary(Of String, String)
End Class

''' <summary>
''' A command a login may run ("*" for every command), with that login's password.
''' </summary>
Public Class RenverelSocketSessionAccessItem
    Public Sub New(ByVal Command As String, ByVal Login As String, ByVal Password As String)
        Me.Command = Command
        Me.Login = Login
        Me.Password = Password
    End Sub
    Public ReadOnly Property Command As String
    Public ReadOnly Property Login As String
    Public ReadOnly Property Password As String
End Class

''' <summary>
''' The settings an external service takes in Configuracion; each service casts it to its own type.
''' </summary>
Public Interface IConfiguracionServicioExterno
End Interface
