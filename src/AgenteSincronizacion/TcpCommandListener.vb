''' <summary>
''' Server side of the command protocol: a TcpManager listens on the port and raises an event for
''' each accepted connection, and the handler feeds a new session of the generic type each framed
''' request and writes back each framed reply until the client, the session or an idle timeout ends
''' the connection. Liberar stops new connections; open ones carry on.
''' </summary>
Public Class TcpCommandListener(Of CommandCallSession As {ICommandSession, New})
    Implements ICommandListener

    Protected _Port As Integer

    Protected WithEvents TcpServer As TcpManager

    Protected _TareaEscucha As Task    'Almacena la tarea que ejecutarán todos los Threads

    Protected _InitError As String
    Protected _TimeoutEsperaNuevoComando As Integer = 15000
    Private ReadOnly _Log As ILog

    Public Sub New(ByVal Port As Integer, TimeoutEsperaNuevoComando As Integer, ConAccessControl As Boolean)
        _Port = Port
        _TimeoutEsperaNuevoComando = TimeoutEsperaNuevoComando
        _RequiresAccessControl = ConAccessControl

        _InitError = ""

        ' IIf evaluates both arguments, so both log objects are created; the one matching
        ' LogsMasivos.Activo is kept.
        _Log = CType(IIf(LogsMasivos.Activo, New LogEnFichero("TcpListener"), New LogEnNULL()), ILog)
        _Log.Activar()

        ' Setting PermitirConexionesEntrantes starts listening at once, so InitError can be read
        ' on the next line: empty on success, otherwise the start error message.
        TcpServer = New TcpManager(Port:=Port) With {.PermitirConexionesEntrantes = True}

        _InitError = TcpServer.InitError

    End Sub


    ''' <summary>
    '''     Solo para imprimir el mensaje en el log
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ChannelName() As String Implements ICommandListener.ChannelName
        Return "localhost:" & _Port
    End Function
    Function InitError() As String Implements ICommandListener.InitError
        Return _InitError
    End Function
    Sub Liberar() Implements ICommandListener.Liberar
        If TcpServer IsNot Nothing Then TcpServer.PermitirConexionesEntrantes = False
    End Sub

    Public Property RequiresAccessControl As Boolean Implements ICommandListener.RequiresAccessControl

    Private Sub TcpServer_NuevaConexionEntrante(canal As TcpStream) Handles TcpServer.NuevaConexionEntrante
        ' Runs on the thread that accepted the connection, with a new session per connection, so
        ' no command state carries over between connections.
        Dim comandosSession = Activator.CreateInstance(Of CommandCallSession)()

        Dim lcResultado As List(Of Byte())
        Dim lcComandoSerializado As List(Of Byte())
        Dim Cionforzadoacerrar As Boolean

        ' Copied before onNewConection, which reads it when building the access-control command.
        comandosSession.RequiresAccessControl = Me.RequiresAccessControl

        Dim timerFueraDeTimeOut = New Stopwatch

        timerFueraDeTimeOut.Start()

        Try
            comandosSession.onNewConection()
            _Log.AnyadirMensaje("Recibiendo comando TCP")
            Do While canal.IsConnected
                If canal.DataAvailable Then
                    lcComandoSerializado = StreamByteFraming.ReadListOfBytes(canal)
                    If lcComandoSerializado Is Nothing Then
                        'mensaje vacío. me voy...
                        Exit Try
                    End If
                    lcResultado = comandosSession.Process(lcComandoSerializado, Cionforzadoacerrar, _Log)

                    ' A session that returns no reply ends the connection after that reply is
                    ' written.
                    If lcResultado Is Nothing Then Cionforzadoacerrar = True

                    StreamByteFraming.WriteListOfBytes(canal, lcResultado)

                    If Cionforzadoacerrar Then
                        canal.Close()
                        Exit Do
                    End If

                    ' The idle timeout counts from the last reply, so a client has
                    ' _TimeoutEsperaNuevoComando milliseconds between commands.
                    timerFueraDeTimeOut.Restart()

                Else
                    ' Polled every 10 ms; with a 15000 ms timeout, a client silent for just over
                    ' 15 seconds is disconnected.
                    If timerFueraDeTimeOut.ElapsedMilliseconds > _TimeoutEsperaNuevoComando Then
                        _Log.AnyadirMensaje("Timeout en recibiendo comando")
                        canal.Close()
                        Exit Do
                    End If
                    Threading.Thread.Sleep(10)
                End If

            Loop
        Catch ex As Exception
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion("Nueva conexión entrante", ex))
        Finally
            timerFueraDeTimeOut.Stop()
            ' Runs after every exit from the loop: an empty request, a forced close, a timeout or
            ' an exception.
            comandosSession.onConnectionClosed()
        End Try
    End Sub


End Class
