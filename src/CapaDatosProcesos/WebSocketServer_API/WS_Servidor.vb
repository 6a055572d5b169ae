' Base for a SuperWebSocket server run as an external service with a configure, start and stop
' life cycle. Configuracion builds the server on the port a derived class gives. Iniciar runs it,
' configuring first when no server exists yet. Parar lets the derived class act through
' OnServerStopping and then stops a running server. Derived classes also supply client
' applications, translations, message handling and session lookup, over the two dictionaries kept
' here.
Imports CapaUtil
Imports BrabeRo
Imports SuperWebSocket
Imports SuperSocket.SocketBase
Imports SuperSocket.SocketEngine
Imports Newtonsoft.Json


Namespace WebSocketServer_API
Public MustInherit Class WS_Servidor
    Implements IBdpServicioExterno
    Implements IDisposable


    Protected servidorComunicaciones_Puerto As Integer
    Private _logService As ILog
    ''' <summary>
    ''' Holds "" after a successful setup and the translated error after a failed one; start errors
    ''' are not kept here.
    ''' </summary>
    Public ErrorInicializacion As String
#Region "Conexiones con Bdp app Principal"
    ''' <summary>
    ''' Set True by Parar and back to False by Iniciar.
    ''' </summary>
    Private _servicioParadoManualmente As Boolean
    Protected ReadOnly diccionarioDeSocketsPorBdpSessionId As Dictionary(Of String, WebSocketSession)
    Protected ReadOnly diccionarioAplicacionesPorSessionID As Dictionary(Of String, WS_AplicacionCliente)

    Protected MustOverride Function CreateClientApplication(ByVal BdpSessionId As String) As WS_AplicacionCliente
    Protected MustOverride Function LoadTranslations(ByVal Idioma As Integer) As List(Of IWS_Traduccion)
    Protected MustOverride Sub OnServerStopping()
    Protected MustOverride Function GetServerPort() As Integer
    Protected MustOverride Sub ProcessClientMessage(ByVal App As WS_AplicacionCliente, ByVal recievedMessageString As String, ByRef HayQueRecargarPagina As Boolean)
    Protected MustOverride Function ValidateSessionBinding(ByVal WS_Session As WS_Session, ByVal s As WebSocketSession) As Boolean
    Protected MustOverride Function FindSessionById(ByVal WS_SessionId As String) As WS_Session
#End Region
#Region "webSocketServer"
    Public WithEvents _webSocketServer As WebSocketServer
#End Region
    Public Name As String
    Private disposedValue As Boolean

    ''' <summary>
    ''' Sets the server up on the port GetServerPort gives. Returns "" or the error, which is also
    ''' kept in ErrorInicializacion.
    ''' </summary>
    Public Function Configuracion(config As IConfiguracionServicioExterno) As String Implements IBdpServicioExterno.Configuracion
        servidorComunicaciones_Puerto = GetServerPort()
        ' Each call builds a new server, replacing any previous one held in this field.
        _webSocketServer = New WebSocketServer
        ' Listens on every local interface over TCP; Setup returns False when it cannot apply the
        ' configuration.
        If _webSocketServer.Setup(New SuperSocket.SocketBase.Config.RootConfig, New SuperSocket.SocketBase.Config.ServerConfig With {.Ip = "Any", .Port = servidorComunicaciones_Puerto, .Mode = SocketMode.Tcp}, New SocketServerFactory, Nothing, Nothing, Nothing, Nothing) Then
            ErrorInicializacion = ""
        Else
            ErrorInicializacion = Traducs.Traducs.Traduc(16302) 'Error en la configuración del servicio
        End If
        Return ErrorInicializacion
    End Function

    Public Function Iniciar() As String Implements IBdpServicioExterno.Iniciar
        If _webSocketServer Is Nothing Then
            ' A setup error is returned at once and Start is not tried.
            Dim sError As String = Configuracion(Nothing)
            If sError <> "" Then Return sError
        End If
        _servicioParadoManualmente = False
        If Not _webSocketServer.Start() Then Return Traducs.Traducs.Traduc(16303) 'Error en el inicio del servicio
        Return ""
    End Function

    ''' <summary>
    ''' Stops the server when it runs; OnServerStopping lets the derived server close its clients
    ''' first.
    ''' </summary>
    Public Function Parar() As String Implements IBdpServicioExterno.Parar
        _servicioParadoManualmente = True
        ' Runs even when there is no server to stop.
        OnServerStopping()
        ' Stop is called only in the Running state, so stopping a server that was never started or
        ' is already stopped just returns "".
        If _webSocketServer IsNot Nothing AndAlso _webSocketServer.State = ServerState.Running Then _webSocketServer.Stop()
        Return ""
    End Function
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            Me.disposedValue = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
End Namespace
