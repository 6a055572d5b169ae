Imports System.IO.Pipes
Imports System.Security.Principal
Imports System.Security.AccessControl

''' <summary>
''' Gestiona la comunicación por NamedPipe entre procesos.
''' 
''' Para el servidor, gestiona las conexiones entrantes que llegan al
''' pipe. Cuando le llega una, dispara el evento de nueva conexión entrante.
''' </summary>
Public Class NamedPipeManager
    Implements IDisposable

    ''' <summary>
    ''' Nombre del canal de comunicación.
    ''' </summary>
    ''' <remarks></remarks>
    Protected _PipeName As String

    ''' <summary>
    ''' Número máximo de hilos que pueden conectarse al pipe
    ''' </summary>
    ''' <remarks></remarks>
    Protected _MaxThreads As Integer = 50

    ''' <summary>
    ''' Tamaño del buffer del pipe
    ''' </summary>
    ''' <remarks></remarks>
    Protected _BufferInitialSize As Integer = 5000

    ''' <summary>
    ''' Mínimos permisos para poder hacer la transferencia.
    ''' </summary>
    ''' <remarks></remarks>
    Protected _PipeSecurity As PipeSecurity

    Public Sub New(PipeName As String)
        _PipeName = PipeName

        Dim autenticatedSid As SecurityIdentifier
        autenticatedSid = New SecurityIdentifier(WellKnownSidType.AuthenticatedUserSid, domainSid:=Nothing)
        Dim autenticatedName As IdentityReference = autenticatedSid.Translate(GetType(NTAccount))

        _PipeSecurity = New PipeSecurity
        _PipeSecurity.AddAccessRule(New PipeAccessRule(autenticatedName,
                                                       PipeAccessRights.ReadData _
                                                       Or PipeAccessRights.WriteData _
                                                       Or PipeAccessRights.ReadAttributes _
                                                       Or PipeAccessRights.WriteAttributes _
                                                       Or PipeAccessRights.ReadExtendedAttributes _
                                                       Or PipeAccessRights.WriteExtendedAttributes _
                                                       Or PipeAccessRights.ReadPermissions,
                                                       AccessControlType.Allow))
        ' Pipe access rules exist only on Windows; elsewhere the pipe is created without them.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then
            _PipeSecurity = Nothing
        Else
            _PipeSecurity.AddAccessRule(New PipeAccessRule(WindowsIdentity.GetCurrent().User,
                                                           PipeAccessRights.FullControl,
                                                           AccessControlType.Allow))
        End If


    End Sub

    ''' <summary>
    ''' Evento de Nueva conexión entrante a nivel de canal
    ''' </summary>
    ''' <param name="pipeServer"></param>
    Public Event NuevaConexionEntrante(pipeServer As NamedPipeServerStream)

    ''' <summary>
    ''' Indica si el servidor está escuchando las conexiones del canal. LECTURA-ESCRITURA
    ''' </summary>
    ''' <remarks></remarks>
    Protected _PermitirConexionesEntrantes As Boolean

    Public Property PermitirConexionesEntrantes() As Boolean
        Get
            Return _PermitirConexionesEntrantes
        End Get
        Set(value As Boolean)
            If _PermitirConexionesEntrantes <> value Then

                _PermitirConexionesEntrantes = value

                If _PermitirConexionesEntrantes Then
                    EscuchaEnBackgroungIniciar()
                End If

            End If
        End Set
    End Property


    ''' <summary>
    ''' Crea un canal de escucha asíncrono. 
    ''' Esta rutina solo escucha el proceso de creación de canal de conexión,
    ''' Pero no la conexión en si.
    ''' </summary>
    Private Sub EscuchaEnBackgroungIniciar()
        ' Creamos un canal asíncrono para esperar la conexión
        Dim CanalAsincrono As NamedPipeServerStream
        CanalAsincrono = New NamedPipeServerStream(_PipeName, PipeDirection.InOut, _MaxThreads, PipeTransmissionMode.Byte, PipeOptions.Asynchronous, _BufferInitialSize, _BufferInitialSize, _PipeSecurity)
        CanalAsincrono.BeginWaitForConnection(New AsyncCallback(AddressOf EscuchaEnBackgroungCallBack), CanalAsincrono)
    End Sub


    ''' <summary>
    ''' Rutina que gestiona el canal asíncrono para gestionar las conexiones entrantes.
    ''' </summary>
    Private Sub EscuchaEnBackgroungCallBack(iar As IAsyncResult)
        Dim pipeServer As NamedPipeServerStream = Nothing
        Try
            pipeServer = CType(iar.AsyncState, NamedPipeServerStream)

            ' Finalize the asynchronous wait
            pipeServer.EndWaitForConnection(iar)
        Catch ex As Exception
            If pipeServer IsNot Nothing Then
                pipeServer.Close()
            End If
            pipeServer = Nothing
        End Try


        If Not _PermitirConexionesEntrantes Then
            If pipeServer IsNot Nothing Then
                pipeServer.Close()
            End If
        Else
            Dim escuchando As Boolean = False
            Try
                EscuchaEnBackgroungIniciar() ' Disparar un nuevo thread para la siguente petición.
                escuchando = True
            Catch ex As Exception
            End Try
            If pipeServer Is Nothing Then Return
            Try
                RaiseEvent NuevaConexionEntrante(pipeServer)
            Catch ex As Exception
            End Try
            pipeServer.Close()
            If Not escuchando AndAlso _PermitirConexionesEntrantes Then
                Try
                    EscuchaEnBackgroungIniciar()
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Intenta conectar con un pipe que se supone que está abierto.
    ''' </summary>
    ''' <param name="ServerName">Equivalente a un Host: pc donde corre el servicio de escucha.</param>
    ''' <param name="Timeout">Milisegundos que esperará la conexión.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConectarConServer(ServerName As String, Timeout As Integer) As NamedPipeClientStream
        Try
            Dim ClientePipe As New NamedPipeClientStream(ServerName, _PipeName, PipeDirection.InOut, PipeOptions.None)
            ClientePipe.Connect(Timeout)
            Return ClientePipe
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Liberar todos los recursos 
    ''' </summary>
    Private Sub LiberarRecursos()
        Try
        Catch ex As Exception
        End Try

    End Sub


#Region "IDisposable Support"


    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            LiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic agrega este código para implementar correctamente el modelo Desechable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(bDisposing As Boolean).
        Dispose(True)
    End Sub

#End Region

End Class
