' Runs a SuperWebSocket server that keeps a list of subscriptions and routes JSON commands from
' clients to them. Each incoming text message is deserialized into WS_EmitArgs and matched against
' the list, where a Suscribe from an unknown id adds an entry. The message is then passed with its
' session to that entry's Suscribir, UnSuscribir or Notificar. When a session closes, it is
' removed from every entry. The two event handlers and GetDicSuscripciones share the list and each
' holds objBloqueo while touching it; start and stop use a Setup, Start and polled-wait sequence.
Imports SuperSocket
Imports SuperSocket.SocketEngine
Imports SuperSocket.SocketBase
Imports SuperSocket.SocketBase.Config
Imports Newtonsoft.Json
Imports System.Threading
Imports SuperWebSocket

Public Class RenverelWebSocketServer
    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach NewMessageReceived and SessionClosed to the
    ''' instance assigned in the constructor.
    ''' </summary>
    Private WithEvents _WsServer As WebSocketServer
    Private _SsRootConfig As RootConfig
    Private _SsServerConfig As ServerConfig
    Private _SsServerFactory As SocketServerFactory = New SocketServerFactory()

    Private mListaSuscripciones As List(Of ClsIdSuscripcion)
    ''' <summary>
    ''' Never Nothing after construction, because the constructor and SetLogger both fall back to
    ''' LogNeutro.
    ''' </summary>
    Private mLogger As ILogWebSockets
    Private objBloqueo As Object = New Object()

    Public Sub New(Puerto As Integer)
        Me.New("", "Any", Puerto, 100)
    End Sub

    ''' <summary>
    ''' Passing Nothing restores the no-op logger, so handlers can log without null checks.
    ''' </summary>
    Public Sub SetLogger(log As ILogWebSockets)
        If log Is Nothing Then
            mLogger = New LogNeutro()
        Else
            mLogger = log
        End If
    End Sub

    Public Sub New(Dominio As String, Ip As String, Puerto As Integer, MaxConnexions As Integer)

        objBloqueo = New Object()

        mLogger = New LogNeutro()

        SyncLock objBloqueo
            mListaSuscripciones = New List(Of ClsIdSuscripcion)
        End SyncLock

        _WsServer = New WebSocketServer()
        _SsRootConfig = New RootConfig With {.Isolation = IsolationMode.Process}
        _SsServerConfig = New ServerConfig With {.Security = "",
                                                .Name = Dominio,
                                                .Ip = Ip,
                                                .Port = Puerto,
                                                .ServerType = "broad",
                                                .ServerTypeName = "broad",
                                                .Mode = SocketMode.Tcp,
                                                .MaxConnectionNumber = MaxConnexions,
                                                .TextEncoding = System.Text.Encoding.UTF8.BodyName}



    End Sub
    ''' <summary>
    ''' Stops any running instance, then runs Setup, Start and a wait for Running; on success it
    ''' returns rslt set to an empty string, otherwise an error text with the exception message
    ''' appended when something throws.
    ''' </summary>
    Public Overridable Function ServiceStart() As String

        Dim esperad As Integer
        Dim rslt As String

        Try

            ServiceStop()

            If Not Me._WsServer.Setup(Me._SsRootConfig, Me._SsServerConfig, Me._SsServerFactory, Nothing, Nothing, Nothing, Nothing) Then
                Return "ERROR CONFIGURANDO EL SERVIDOR WEBSOCKETS"
            End If


            If Not CBool(Me._WsServer.Start()) Then
                Return "ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS"
            End If

            ' Only 10 ms polls that find the server outside Starting spend this 2000 ms budget, so
            ' 200 such polls end the wait.
            esperad = 2000

            While Not (Me._WsServer.State = ServerState.Running) And (esperad > 0)

                System.Threading.Thread.Sleep(10)
                If Not (Me._WsServer.State = ServerState.Starting) Then
                    esperad = esperad - 10
                End If

            End While

            If (Me._WsServer.State <> ServerState.Running) Then
                Return "ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS"
            End If

            rslt = ""


        Catch ex As Exception
            rslt = "ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS" & vbCrLf & ex.Message
        End Try

        Return rslt

    End Function
    ''' <summary>
    ''' Acts only on a Running server, waits in 10 ms steps until it leaves Stopping, and swallows
    ''' exceptions.
    ''' </summary>
    Public Overridable Sub ServiceStop()

        Try
            If Not (Me._WsServer.State = ServerState.Running) Then
                Return
            End If
            Me._WsServer.Stop()
            While Me._WsServer.State = ServerState.Stopping
                System.Threading.Thread.Sleep(10)
            End While

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Replies for unknown commands or failures go only to the session that sent the message.
    ''' </summary>
    Private Sub _WsServer_NewMessageReceived(session As WebSocketSession, value As String) Handles _WsServer.NewMessageReceived

        Try
            Dim objClienteSuscrito As ClsIdSuscripcion
            Dim WSEva As WS_EmitArgs = JsonConvert.DeserializeObject(Of WS_EmitArgs)(value)

            ' Unknown commands are answered before the lock is taken and before anything is
            ' logged.
            If WSEva.Comando = enumComandos.Desconocido Then
                session.Send(JsonConvert.SerializeObject(New WS_EmitArgs(0, Nothing, New String() {"Comando_Desconocido"})))
                Return
            End If

            objClienteSuscrito = Nothing
            mLogger.AnyadirMensage($"Recibido '{WSEva.Comando}' ->Emitargs '{WSEva.ToString}'")

            SyncLock objBloqueo
                ' IndexOf compares the fresh id with stored entries through ClsIdSuscripcion's
                ' default equality, so repeat messages reuse the stored object and its state.
                Dim IdSuscriptor As New ClsIdSuscripcion(WSEva)
                Dim PosId As Integer = mListaSuscripciones.IndexOf(IdSuscriptor)
                ' Only a Suscribe from an unknown id creates an entry; DesSuscribe or Notificar
                ' from an unknown id leaves objClienteSuscrito as Nothing, and the message is
                ' dropped without a reply.
                If (PosId >= 0) Then
                    'Cliente Conocido
                    objClienteSuscrito = mListaSuscripciones(PosId)
                ElseIf (WSEva.Comando = enumComandos.Suscribe) Then
                    objClienteSuscrito = IdSuscriptor
                    mListaSuscripciones.Add(IdSuscriptor)
                End If
            End SyncLock

            If (Not objClienteSuscrito Is Nothing) Then
                mLogger.AnyadirMensage($"Respuesta {WSEva.Comando} -> {objClienteSuscrito.IdCompleto}")
                ' Dispatch runs after the lock is released, so these calls do not hold objBloqueo.
                Select Case WSEva.Comando
                    Case enumComandos.Suscribe
                        objClienteSuscrito.Suscribir(session, WSEva)
                    Case enumComandos.DesSuscribe
                        objClienteSuscrito.UnSuscribir(session, WSEva)
                    Case enumComandos.Notificar
                        objClienteSuscrito.Notificar(session, WSEva)
                End Select
                mLogger.AnyadirMensage($"Respuesta {WSEva.Comando} -> {objClienteSuscrito.IdCompleto}")

            End If
        Catch ex As Exception
            ' Any failure, including JSON that fails to deserialize, is answered with a
            ' Comando_Excepcion object and logged.
            session.Send(JsonConvert.SerializeObject(New WS_EmitArgs(0, Nothing, New String() {"Comando_Excepcion"})))
            mLogger.AnyadirMensage($"Excepción '{ex.Message}' ")

        End Try
    End Sub

    ''' <summary>
    ''' Builds a new dictionary under the lock that maps each IdCompleto to its current subscriber
    ''' count, so later list changes do not alter the returned result. Add throws if two entries
    ''' share an IdCompleto.
    ''' </summary>
    Public Function GetDicSuscripciones() As Dictionary(Of String, Integer)

        Dim rslt As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)

        SyncLock objBloqueo
            For Each suscriptor In mListaSuscripciones
                rslt.Add(suscriptor.IdCompleto, suscriptor.CountSuscritosActuales)
            Next
        End SyncLock

        Return rslt

    End Function
    ''' <summary>
    ''' Removes the closed session from every entry but keeps the entries, so their ids still appear
    ''' in GetDicSuscripciones.
    ''' </summary>
    Private Sub _WsServer_SessionClosed(session As WebSocketSession, value As CloseReason) Handles _WsServer.SessionClosed
        SyncLock objBloqueo
            For Each SusUs In mListaSuscripciones
                SusUs.BorrarSesion(session)
            Next
        End SyncLock
        mLogger.AnyadirMensage($"SessionClosed Ip: {session.RemoteEndPoint}")
    End Sub

    ''' <summary>
    ''' No-op logger used whenever no logger is supplied.
    ''' </summary>
    Private Class LogNeutro
        Implements ILogWebSockets
        Public Sub New()

        End Sub

        Public Sub AnyadirMensage(Msg As String) Implements ILogWebSockets.AnyadirMensage

        End Sub

    End Class

    ''' <summary>
    ''' Equals and GetHashCode both use IdCompleto, which keeps them consistent in hash-based
    ''' collections.
    ''' </summary>
    Public Class ComparadorSuscriptorCompleto
        Implements IEqualityComparer(Of ClsIdSuscripcion)

        Public Overloads Function Equals(x As ClsIdSuscripcion, y As ClsIdSuscripcion) As Boolean Implements IEqualityComparer(Of ClsIdSuscripcion).Equals

            Return ((x.IdCompleto = y.IdCompleto))

        End Function


        Public Overloads Function GetHashCode(obj As ClsIdSuscripcion) As Integer Implements IEqualityComparer(Of ClsIdSuscripcion).GetHashCode
            Return obj.IdCompleto.GetHashCode()
        End Function


    End Class


    ''' <summary>
    ''' Same as the comparer above, but keyed on IdGeneral.
    ''' </summary>
    Public Class ComparadorSuscriptorIdGeneral
        Implements IEqualityComparer(Of ClsIdSuscripcion)

        Public Overloads Function Equals(x As ClsIdSuscripcion, y As ClsIdSuscripcion) As Boolean Implements IEqualityComparer(Of ClsIdSuscripcion).Equals

            Return (x.IdGeneral = y.IdGeneral)

        End Function

        Public Overloads Function GetHashCode(obj As ClsIdSuscripcion) As Integer Implements IEqualityComparer(Of ClsIdSuscripcion).GetHashCode
            Return obj.IdGeneral.GetHashCode()
        End Function

    End Class

End Class
