' Hosts a SuperSocket AppServer. The constructors only build the root and server configuration.
' ServiceStart applies that configuration through Setup, starts the server and polls State until
' it reports Running, and ServiceStop stops a running server and waits out Stopping. ServiceStart
' calls ServiceStop first, so calling it again restarts the server. The nested comparers give
' ClsIdSuscripcion equality by IdCompleto or by IdGeneral.
Imports SuperSocket
Imports SuperSocket.SocketEngine
Imports SuperSocket.SocketBase
Imports SuperSocket.SocketBase.Config
Imports Newtonsoft.Json


''' <summary>
''' SuperSocket host with the same configuration and start and stop behaviour as
''' RenverelWebSocketServer.
''' </summary>
Public Class QualaVikerver
    Const SEPARADOR_ID As Char = " "c
    Private _SsServer As AppServer
    Private _SsRootConfig As RootConfig
    Private _SsServerConfig As ServerConfig
    Private _SsServerFactory As SocketServerFactory = New SocketServerFactory()
    ''' <summary>
    ''' Lista donde guardo los suscriptores
    ''' </summary>
    Public mListaSuscripciones As List(Of ClsIdSuscripcion) = New List(Of ClsIdSuscripcion)

    ''' <summary>
    ''' Delegates with an empty name, the Ip value "Any" and a limit of 100 connections.
    ''' </summary>
    Public Sub New(Puerto As Integer)
        Me.New("", "Any", Puerto, 100)
    End Sub

    ''' <summary>
    ''' Only builds configuration objects; nothing listens until ServiceStart hands them to Setup.
    ''' </summary>
    Public Sub New(Dominio As String, Ip As String, Puerto As Integer, MaxConnexions As Integer)

        _SsServer = New AppServer()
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
    ''' Every failure path returns an error text, with the exception message appended when something
    ''' throws; success returns rslt after it has been set to an empty string.
    ''' </summary>
    Public Overridable Function ServiceStart() As String

        Dim esperad As Integer
        Dim rslt As String

        Try

            ' Stopping first means a second call restarts a live server instead of running Setup
            ' on it.
            ServiceStop()

            ' Setup receives the root config, server config and socket factory, and the remaining
            ' four arguments are Nothing.
            If Not Me._SsServer.Setup(Me._SsRootConfig, Me._SsServerConfig, Me._SsServerFactory, Nothing, Nothing, Nothing, Nothing) Then
                Return "ERROR CONFIGURANDO EL SERVIDOR WEBSOCKETS"
            End If


            If Not CBool(Me._SsServer.Start()) Then
                Return "ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS"
            End If

            ' Budget in milliseconds, spent only by 10 ms polls that find the server outside
            ' Starting, so 200 such polls end the wait.
            esperad = 2000

            While Not (Me._SsServer.State = SuperSocket.SocketBase.ServerState.Running) And (esperad > 0)

                System.Threading.Thread.Sleep(10)
                If Not (Me._SsServer.State = SuperSocket.SocketBase.ServerState.Starting) Then
                    esperad = esperad - 10
                End If

            End While

            ' Checked again because the loop also ends when the budget runs out.
            If (Me._SsServer.State <> SuperSocket.SocketBase.ServerState.Running) Then
                Return "ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS"
            End If

            rslt = ""


        Catch ex As Exception
            rslt = "ERROR ARRANCANDO EL SERVIDOR WEBSOCKETS" & vbCrLf & ex.Message
        End Try

        Return rslt

    End Function
    ''' <summary>
    ''' Acts only when State is Running, so a server that is still Starting or was never set up is
    ''' left alone; any exception is swallowed.
    ''' </summary>
    Public Overridable Sub ServiceStop()

        Try
            If Not (Me._SsServer.State = SuperSocket.SocketBase.ServerState.Running) Then
                Return
            End If
            Me._SsServer.Stop()
            ' Blocks the caller in 10 ms steps until State leaves Stopping.
            While Me._SsServer.State = SuperSocket.SocketBase.ServerState.Stopping
                System.Threading.Thread.Sleep(10)
            End While

        Catch ex As Exception
        End Try

    End Sub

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
    ''' Same scheme keyed on IdGeneral, so entries with different IdCompleto but equal IdGeneral
    ''' compare equal.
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
