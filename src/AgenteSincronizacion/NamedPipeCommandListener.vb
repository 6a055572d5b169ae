Imports System.IO.Pipes


''' <summary>
''' Crea un pipe servidor que le llegarán peticiones de clientes.
''' </summary>
''' <typeparam name="CommandCallSession">Tipo de objeto que ejecutará comandos de la petición de clientes.</typeparam>
Public Class NamedPipeCommandListener(Of CommandCallSession As {ICommandSession, New})
    Implements ICommandListener


    ''' <summary>
    ''' canal que estará escuchando, Ejemplo  app.name.MiCanal
    ''' </summary>
    Protected _NombreCanal As String

    ''' <summary>
    ''' Almacena la información del servidor que construiremos desde este objeto.
    ''' </summary>
    Protected WithEvents _NPipeServer As NamedPipeManager

    Private ReadOnly _Log As ILog

    Public Sub New(NombreCanal As String, ConAccessControl As Boolean, pLog As ILog)
        _NombreCanal = NombreCanal
        _RequiresAccessControl = ConAccessControl
        _NPipeServer = New NamedPipeManager(_NombreCanal)
        If pLog Is Nothing Then
            _Log = New LogEnNULL()
        Else
            _Log = pLog
        End If

        ' Arrancamos la escucha del pipe
        _Log.AnyadirMensaje("Iniciando Escucha")


        _NPipeServer.PermitirConexionesEntrantes = True
    End Sub

    Public Function ChannelName() As String Implements ICommandListener.ChannelName
        Return _NombreCanal
    End Function

    Public Function InitError() As String Implements ICommandListener.InitError
        Return ""
    End Function

    Public Sub Liberar() Implements ICommandListener.Liberar
    End Sub


    Private _RequiresAccessControl As Boolean
    Public Property RequiresAccessControl() As Boolean Implements ICommandListener.RequiresAccessControl
        Get
            Return _RequiresAccessControl
        End Get
        Set(value As Boolean)
            _RequiresAccessControl = value
        End Set
    End Property

    ''' <summary>
    ''' Tratamiento de la llegada de una nueva conexión de cliente.
    ''' </summary>
    ''' <param name="Canal"></param>
    Private Sub NPipeServer_NuevaConexionEntrante(Canal As NamedPipeServerStream) Handles _NPipeServer.NuevaConexionEntrante

        Dim CommandSession As ICommandSession
        ' Instanciar objeto que ejecutará los comandos de esta sesión
        CommandSession = New CommandCallSession


        Dim MustClose As Boolean = False

        CommandSession.RequiresAccessControl = RequiresAccessControl
        Try
            Try

                CommandSession.onNewConection()
                While Canal.IsConnected

                    ' Leo el comando del canal
                    Dim PeticionByte As List(Of Byte())
                    PeticionByte = StreamByteFraming.ReadListOfBytes(Canal)
                    If PeticionByte Is Nothing Then
                        Canal.Close()
                        Return
                    End If


                    ' Le paso la petición al objeto que ejecutará el comando y devuelve la respuesta
                    Dim RespuestaByte As List(Of Byte())
                    RespuestaByte = CommandSession.Process(PeticionByte, MustClose, _Log)
                    If RespuestaByte Is Nothing Then
                        MustClose = True
                    End If

                    ' Envio la respuesta al canal
                    StreamByteFraming.WriteListOfBytes(Canal, RespuestaByte)


                    If MustClose Then
                        ' El objeto de ejecución del comando solicita cerrar la conexión.
                        Canal.Close()
                        Exit While
                    End If

                End While

            Catch ex As Exception
                _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion("Pipelistener NuevaConexionEntrante", ex))
            End Try
        Finally
            CommandSession.onConnectionClosed()
            _Log.AnyadirMensaje("Sesión cerrada")
        End Try

    End Sub


End Class
