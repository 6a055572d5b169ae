Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' A TCP server with one accept thread and one reader thread per client. Clients are registered in
''' Usuarios under the id the NuevaConexion handler supplies. All events are raised on reader
''' threads.
''' </summary>
Public Class ClsServidor
    Private tcpLsn As TcpListener
    Private tcpThd As Thread
    Private socketConexion As Socket
    ''' <summary>
    ''' Handshake for the single socketConexion field: the accept loop waits until the new reader
    ''' has copied the socket before accepting another, so a second accept cannot overwrite it
    ''' first.
    ''' </summary>
    Private ReadOnly mSocketCopiado As New AutoResetEvent(False)
    ''' <summary>
    ''' Shared, so all instances share one registry, and each constructor replaces it.
    ''' </summary>
    Private Shared Usuarios As New Dictionary(Of Integer, Socket)
    ''' <summary>
    ''' Se lanza este evento cuando se conecta un nuevo cliente
    ''' </summary>
    ''' <param name="strIDTerminal">Identificador del elemento conectado</param>
    ''' <param name="IdNuevaConexion">Identificador que se le asigna a la conexión.</param>
    Public Event NuevaConexion(strIDTerminal As String, ByRef IdNuevaConexion As Integer)
    ''' <summary>
    ''' Se lanza este evento cuando se recibe algún dato de un cliente
    ''' </summary>
    ''' <param name="IDTerminal">Identificador del elemento que ha enviado los datos</param>
    ''' <param name="mensaje">Datos recibidos.</param>
    Public Event DatosRecibidos(IDTerminal As Integer, mensaje As String)
    ''' <summary>
    ''' Evento que se lanza cuando se cierra una conexión de un cliente.
    ''' </summary>
    ''' <param name="IDTerminal">Identificador del cliente que se desconecta.</param>
    Public Event ConexionTerminada(IDTerminal As Integer)

    Private mEscuchando As Boolean
    ''' <summary>
    ''' Also shared: DeshabilitarEventos on any instance silences every instance and makes them
    ''' reject new clients until another instance is constructed.
    ''' </summary>
    Private Shared mEventosHabilitados As Boolean

    Public Sub New()
        Usuarios = New Dictionary(Of Integer, Socket)
        mEventosHabilitados = True
    End Sub

    Public Sub DeshabilitarEventos()
        mEventosHabilitados = False
    End Sub

    Public ReadOnly Property Conectado As Boolean
        Get
            Return mEscuchando
        End Get
    End Property

    Public ReadOnly Property HayConexionesActivas As Boolean
        Get
            Return Usuarios IsNot Nothing AndAlso Usuarios.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' Comienza a escuchar en el EP delimitado
    ''' </summary>
    ''' <param name="ep"></param>
    Public Sub Escuchar(ep As IPEndPoint)
        ' Stops any previous listener first, so calling Escuchar again restarts listening.
        ' Start(10) allows up to 10 pending connections.
        Cerrar()
        tcpLsn = New TcpListener(ep)
        tcpLsn.Start(10)
        tcpThd = New Thread(AddressOf EsperarCliente)
        tcpThd.Start()
        mEscuchando = True
    End Sub

    ''' <summary>
    ''' Stopping the listener makes the blocked AcceptSocket throw, which ends EsperarCliente so
    ''' that Join can return. Closing each client socket makes its reader's Receive fail.
    ''' </summary>
    Public Sub Cerrar()
        If tcpLsn IsNot Nothing Then tcpLsn.Stop()
        mEscuchando = False
        SyncLock Usuarios
            For Each soc As Socket In Usuarios.Values
                soc.Close()
            Next
            Usuarios.Clear()
            If tcpThd IsNot Nothing Then tcpThd.Join()
        End SyncLock
    End Sub

    ''' <summary>
    ''' An unknown id throws KeyNotFoundException and yields False, as does any send failure. The
    ''' send itself happens outside the lock.
    ''' </summary>
    Public Function EnviarDatos(IDCliente As Integer, Datos As String) As Boolean
        Try
            Dim cliente As Socket
            SyncLock Usuarios
                cliente = Usuarios(IDCliente)
            End SyncLock
            cliente.Send(Encoding.UTF8.GetBytes(Datos))
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    Private Sub EsperarCliente()
        Try
            Do
                Dim conexionEntrante As Socket

                Try
                    ' A SocketException, raised when the listener is stopped, ends the loop and
                    ' the thread.
                    conexionEntrante = tcpLsn.AcceptSocket
                Catch ex As SocketException
                    Exit Do
                End Try

                socketConexion = conexionEntrante
                Dim thd As New Thread(AddressOf LeerSocket)
                thd.Start()
                mSocketCopiado.WaitOne()
            Loop
        Catch ex As Threading.ThreadAbortException

        End Try
    End Sub

    ''' <summary>
    ''' The first receive must start with "#000#", and the text after it is the terminal id; for
    ''' example, "#000#T12" gives "T12". The handler must set IdNuevaConexion to 0 or more through
    ''' ByRef, or the socket is closed.
    ''' </summary>
    Private Sub LeerSocket()
        Dim cliente As Socket = socketConexion
        mSocketCopiado.Set()
        ' A VB upper bound of 1024 gives 1025 bytes. Each Receive is raised as one message, so a
        ' longer send arrives split across several DatosRecibidos events.
        Dim bytes(1024) As Byte        ' Contains the letter from the sender
        Dim leidos As Integer = 0
        Dim mensaje As String
        Dim IdNuevaConexion As Integer = -1

        Try
            leidos = cliente.Receive(bytes, bytes.Length, SocketFlags.None)
        Catch ex As Exception
            cliente.Close()
            Exit Sub
        End Try
        If leidos > 0 Then
            mensaje = Encoding.UTF8.GetString(bytes, 0, leidos)
            If Not mensaje.StartsWith("#000#") Then
                cliente.Close()
                Exit Sub
            End If
            If Not mEventosHabilitados Then
                cliente.Close()
                Exit Sub
            End If

            RaiseEvent NuevaConexion(mensaje.Substring(5), IdNuevaConexion)

            If IdNuevaConexion < 0 Then
                cliente.Close()
                Exit Sub
            End If

            SyncLock Usuarios
                ' A reused id overwrites the earlier socket. The removal checks below compare with
                ' Is cliente, so an old reader never removes its replacement.
                Usuarios(IdNuevaConexion) = cliente
            End SyncLock

            cliente.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.KeepAlive, True)

            Do
                If cliente.Connected Then
                    Array.Clear(bytes, 0, bytes.Length)

                    Try
                        ' Receive the data
                        leidos = cliente.Receive(bytes, bytes.Length, SocketFlags.None)

                        ' Zero bytes means the peer closed the connection in an orderly way.
                        If leidos > 0 Then
                            ' Decode the data in the byte array
                            mensaje = Encoding.UTF8.GetString(bytes, 0, leidos)
                            If mEventosHabilitados Then
                                RaiseEvent DatosRecibidos(IdNuevaConexion, mensaje)
                            End If
                        Else
                            SyncLock Usuarios
                                If Usuarios.ContainsKey(IdNuevaConexion) AndAlso Usuarios(IdNuevaConexion) Is cliente Then Usuarios.Remove(IdNuevaConexion)
                            End SyncLock
                            If mEventosHabilitados Then
                                RaiseEvent ConexionTerminada(IdNuevaConexion)
                            End If
                            cliente.Close()
                            Exit Do
                        End If
                    Catch ex As Exception
                        ' Exceptions while the socket still reports Connected are ignored, and the
                        ' loop reads again.
                        If Not cliente.Connected Then
                            SyncLock Usuarios
                                If Usuarios.ContainsKey(IdNuevaConexion) AndAlso Usuarios(IdNuevaConexion) Is cliente Then Usuarios.Remove(IdNuevaConexion)
                            End SyncLock
                            If mEventosHabilitados Then
                                RaiseEvent ConexionTerminada(IdNuevaConexion)
                            End If
                            cliente.Close()
                            Exit Do
                        End If
                    End Try

                End If
            Loop
        End If
    End Sub


    ''' <summary>
    ''' Appends a line of the form "current date&gt; text" and returns 0, or -1 if the write throws.
    ''' Only tipo 0 adds the ChatSrv.log file name to the folder.
    ''' </summary>
    Public Function Escribir_log(ruta As String, log As String, tipo As Integer) As Integer
        If Not My.Computer.FileSystem.DirectoryExists(ruta) Then My.Computer.FileSystem.CreateDirectory(ruta)

        Select Case tipo
            Case 0 : ruta = ruta & "\ChatSrv.log"
        End Select
        log = Date.Now & "> " & log & vbCrLf

        Try
            My.Computer.FileSystem.WriteAllText(ruta, log, True)
        Catch
            Return (-1)
        End Try

        Return 0
    End Function
End Class
