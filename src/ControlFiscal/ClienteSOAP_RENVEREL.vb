Option Explicit On

Imports System.Net
Imports System.IO
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

''' <summary>
''' classe base de todos los clientes SOAP
''' </summary>
Public MustInherit Class ClienteSOAP_RENVEREL
    Implements IDisposable
    Protected _uri As String
    Private _autorizacion As String = ""

    ''' <summary>
    ''' Dispose calls this once per instance, whether or not disposing is True. Subclasses release
    ''' their own resources here.
    ''' </summary>
    Public MustOverride Sub LiberarRecursos()

    ''' <summary>
    ''' crea un cliente de webservice
    ''' </summary>
    ''' <param name="uri">localizador de servicio del web service que se va a contactar</param>
    ''' <param name="UserName">nombre de usuario si es necesario o cadena vacía</param>
    ''' <param name="Password">clave de acceso, de no ser necesario su valor es "" (cadena vacía)</param>
    Public Sub New(uri As String, Optional UserName As String = "", Optional Password As String = "")
        _uri = uri

        ' datos de autentificación 
        Dim autorizacion As String = String.Format("{0}:{1}", UserName, Password)
        Dim datos As String = Convert.ToBase64String(Encoding.UTF8.GetBytes(autorizacion))
        If Not String.IsNullOrEmpty(UserName) Then
            _autorizacion = "Basic " & datos
        End If

    End Sub
    ''
    Private Function ValidateServerCertificate(ByVal sender As Object, ByVal CertificateServer As X509Certificate,
                                               ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        ' The server certificate is accepted only when no SslPolicyErrors flag is set. Any chain,
        ' name or missing-certificate error rejects the TLS connection.
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' envía una secuencia de caracteres tipo SOAP al servicio remoto
    ''' </summary>
    ''' <param name="sContent">flujo tipo solicitud SOAP</param>
    ''' <returns>cadena con respuesta del servidor</returns>
    ''' <remarks></remarks>
    Function ComandoRemoto(sContent As String) As String
        ' Any exception in the exchange leaves this as "", so callers get an empty string both on
        ' failure and on an empty reply.
        Dim sWResult As String = ""
        Try

            ' Creamos una solicitud de nuestro servicio web con CreateHttp que es li que nos saldra com SECURE
            Dim request As HttpWebRequest = WebRequest.CreateHttp(_uri)

            ' The account the process runs under is sent if the server asks for Windows
            ' authentication.
            request.UseDefaultCredentials = True

            ' credenciales básicas indicadas al crear el cliente
            If Not String.IsNullOrEmpty(_autorizacion) Then
                request.Headers(HttpRequestHeader.Authorization) = _autorizacion
            End If

            ' Añadimos encabezados de cabecera que indica que le mandamos parametros
            request.Headers.Add("SOAP:Action")

            'Indicamos que es formato xml
            request.ContentType = "text/xml;charset=""utf-8"""
            request.Accept = "text/xml"

            'Accion del recurso ( ¿Por que post? )
            request.Method = "POST"

            ' Validacion de certificado del servidor
            request.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate

            'Codificamos la solicitud en utf-8
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(sContent)

            ' se manda la solicitud y se cierra el flujo
            Using requestStream As Stream = request.GetRequestStream()

                requestStream.Write(bytes, 0, bytes.Length)

                ' The response is requested only after the whole body has been written, while the
                ' request stream is still open.
                Using response As WebResponse = request.GetResponse()
                    Using reader As StreamReader = New StreamReader(response.GetResponseStream)
                        sWResult = reader.ReadToEnd
                    End Using
                End Using

            End Using
        Catch ex As Exception
        End Try
        Return sWResult
    End Function

#Region " IDisposable Support "

    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' disposedValue makes repeated Dispose calls skip LiberarRecursos.
        If Not Me.disposedValue Then
            If disposing Then
            End If

            LiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub

    ' Este Sub lo agrega Visual Basic para implementar IDisposable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
    End Sub
#End Region

End Class
