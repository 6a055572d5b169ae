' Collects everything a RenverelSocketServer needs to listen on a WebSocket endpoint: address,
' port, TCP or UDP mode, connection limit, TLS certificate source, login requirement, JWT key and
' the access lists handed to sessions. Most values sit in private fields behind properties, and
' several of those properties also satisfy IConfiguracionServidorSeguro so the server can read
' them through the interface. The constructor fills in defaults. The TextEncoding setter keeps the
' encoding name and a matching Encoding object together, and Encoder returns that object.
Imports System.Net
Imports System.Text

''' <summary>
''' Holds the listening, TLS and login settings. RenverelSocketServer.Configuracion reads them,
''' and each new session copies some of them. The constructor creates AccessList, UsersList and
''' EncryptedAccess, so they start out non-empty references.
''' </summary>
Public Class RenverelSocketConfigServer
    Implements IConfiguracionServidorSeguro
    Implements IConfiguracionServicioExterno

    ''' <summary>
    ''' Configuracion maps each of these two values to the matching SuperSocket SocketMode, so a new
    ''' value here would leave the server config's mode at whatever it held before.
    ''' </summary>
    Public Enum ConectionMode
        Tcp
        Udp
    End Enum
    ''' <summary>
    ''' Resolved from the encoding name by the TextEncoding setter, and set to utf-8 during
    ''' construction.
    ''' </summary>
    Protected _Encoder As Encoding
    Protected _TextEncoding As String = ""
    Public ListeningDomain As String
    Private _ListeningIp As IPAddress
    Private _ListeningPort As Integer
    Public ListeningMode As ConectionMode
    ''' <summary>
    ''' Only values above zero reach the server config, so -1 and 0 both leave the SuperSocket
    ''' default in place.
    ''' </summary>
    Private _MaxConnectionNumber As Integer 'Valor = -1 => No hay límite'
    ''' <summary>
    ''' 10485760 is 10 * 1024 * 1024 bytes, and Configuracion copies it into
    ''' ServerConfig.MaxRequestLength.
    ''' </summary>
    Public Const MaxRequestLength As Integer = 10485760 '10MB' 
    Private _SecureConnex As Boolean
    ''' <summary>
    ''' When True, Configuracion takes a store name and thumbprint from
    ''' BdpSocketCertificates.AsociarCertificadoSSL_ToPort and ignores CertificatePath and
    ''' CertificatePassword; when False it uses the file at CertificatePath.
    ''' </summary>
    Private _CertificateStore As Boolean
    Private _CertificatePath As String
    Private _CertificatePassword As String
    ''' <summary>
    ''' Copied into each new session's PasswordNeeded as it connects, so a change only affects
    ''' sessions opened afterwards.
    ''' </summary>
    Private _UseLoginPassword As Boolean
    Public AccessList As List(Of RenverelSocketSessionAccessItem)
    Public UsersList As Dictionary(Of String, String)
    ''' <summary>
    ''' Handed to each new session together with UseEncryptedAccess.
    ''' </summary>
    Public EncryptedAccess As Dictionary(Of String, String)
    Public UseEncryptedAccess As Boolean
    Private _ClavePrivadaJWT As String

    Public Property IpAddress As IPAddress Implements IConfiguracionServidorSeguro.IpAddress
        Get
            Return _ListeningIp
        End Get
        Set(value As IPAddress)
            _ListeningIp = value
        End Set
    End Property

    Public Property Puerto As Integer Implements IConfiguracionServidorSeguro.Puerto
        Get
            Return _ListeningPort
        End Get
        Set(value As Integer)
            _ListeningPort = value
        End Set
    End Property

    Public Property NumeroMaximaDeConexiones As Integer Implements IConfiguracionServidorSeguro.NumeroMaximaDeConexiones
        Get
            Return _MaxConnectionNumber
        End Get
        Set(value As Integer)
            _MaxConnectionNumber = value
        End Set
    End Property

    Public Property EsConexionSSL As Boolean Implements IConfiguracionServidorSeguro.EsConexionSSL
        Get
            Return _SecureConnex
        End Get
        Set(value As Boolean)
            _SecureConnex = value
        End Set
    End Property

    Public Property CertificateStore As Boolean
        Get
            Return _CertificateStore
        End Get
        Set(value As Boolean)
            _CertificateStore = value
        End Set
    End Property

    Public Property CertificatePath As String
        Get
            Return _CertificatePath
        End Get
        Set(value As String)
            _CertificatePath = value
        End Set
    End Property

    Public Property CertificatePassword As String
        Get
            Return _CertificatePassword
        End Get
        Set(value As String)
            _CertificatePassword = value
        End Set
    End Property

    Public Property ForzarLogin As Boolean Implements IConfiguracionServidorSeguro.ForzarLogin
        Get
            Return _UseLoginPassword
        End Get
        Set(value As Boolean)
            _UseLoginPassword = value
        End Set
    End Property

    Public Property ClavePrivadaJWT As String Implements IConfiguracionServidorSeguro.ClavePrivadaJWT
        Get
            Return _ClavePrivadaJWT
        End Get
        Set(value As String)
            _ClavePrivadaJWT = value
        End Set
    End Property

    Public Sub New()
        ' Goes through the TextEncoding setter, so _Encoder is ready before Encoder is first
        ' called.
        Me.TextEncoding = "utf-8"
        ' Configuracion recognises this exact instance and passes "Any" to SuperSocket.
        Me.IpAddress = System.Net.IPAddress.Any
        Me.ListeningMode = ConectionMode.Tcp
        ' TLS is on by default, so Configuracion runs the host and certificate checks unless the
        ' caller sets EsConexionSSL to False.
        Me.EsConexionSSL = True
        ' This default file is only used when CertificateStore is False.
        Me.CertificatePath = zClsAplicacion.Rutas.DatosGenerales & "\TestRenverelWebsockets.p12"
        Me.CertificatePassword = "<certificate-password>"
        Me.UsersList = New Dictionary(Of String, String)()
        Me.AccessList = New List(Of RenverelSocketSessionAccessItem)
        Me.EncryptedAccess = New Dictionary(Of String, String)()
    End Sub

    ''' <summary>
    ''' After construction this holds utf-8 unless a later valid name replaced it.
    ''' </summary>
    Public Function Encoder() As Encoding
        Return _Encoder
    End Function

    Public Property TextEncoding As String
        Get
            Return _TextEncoding
        End Get
        Set(value As String)
            ' If GetEncoding throws for an unknown name, both fields keep their previous values;
            ' for example, setting "xyz" after construction leaves utf-8 in place.
            Try
                _Encoder = Encoding.GetEncoding(value)
                _TextEncoding = value
            Catch ex As Exception

            End Try
            ' Only reached with Nothing when no encoder was ever resolved, so the utf-8 fallback
            ' applies to a first failed assignment, and later failures keep the earlier encoder.
            If _Encoder Is Nothing Then
                Try
                    _Encoder = Encoding.GetEncoding("utf-8")
                    _TextEncoding = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property


End Class
