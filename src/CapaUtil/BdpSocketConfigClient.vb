''' <summary>
''' Holds the settings BdpSocketClient.Open uses to build its URL and configure WebSocket4Net. It
''' also keeps a text encoding name in step with its Encoding object. The constructor sets "utf-8",
''' so Encoder is non-null from the start.
''' </summary>
Public Class BdpSocketConfigClient
    Protected _Encoder As System.Text.Encoding
    Public Function Encoder() As System.Text.Encoding
        Return _Encoder
    End Function
    Protected _TextEncoding As String
    Public Property TextEncoding As String
        Get
            Return _TextEncoding
        End Get
        Set(value As String)
            ' For an unknown name, the setter keeps the previous encoder and name. It falls back
            ' to UTF-8 only when no encoder exists yet; the requested name is then still stored.
            Try
                _Encoder = System.Text.Encoding.GetEncoding(value)
                _TextEncoding = value
            Catch ex As Exception
                GoTo Restaura
            End Try
            Exit Property
Restaura:
            If _Encoder Is Nothing Then
                Try
                    _Encoder = System.Text.Encoding.GetEncoding("utf-8")
                    _TextEncoding = value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

    Public Protocol As String = "ws"
    Public Ip As String
    Public Port As Integer
    Public TimeOutConectionMilliseconds As Integer
    Public AllowUnstrustedCertificate As Boolean = True
    Public EnableAutoSendPing As Boolean = True
    Public AutoSendPingInterval As Integer = 60

    Public Sub New()
        TextEncoding = "utf-8"
    End Sub
End Class
