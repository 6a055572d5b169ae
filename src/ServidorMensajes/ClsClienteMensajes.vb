Imports System.Threading
Imports System.Net.Sockets
Imports System.IO
Imports System.Text
''' <summary>
''' Stm is Shared, so every instance uses the same connection and sees the same Conectado value and
''' event flag.
''' </summary>
Public Class ClsClienteMensajes
    'Inicializamos el NetworkStream que vamos a utilizar para enviar y recibir 
    Private Shared Stm As Stream
    ' Inicializamos la configuración de nuestro cliente 
    Private mConfig As ClsConfiguracionSM
    ' Valor que indica si los eventos deben lanzarse o no 
    Private Shared mEventosHabilitados As Boolean = True

    ' Evento que será lanzado cuando se establezca una conexion 
    Public Event ConexionEstablecida()
    ' Evento que se lanzará al terminar una conexión 
    Public Event ConexionTerminada()
    ' Evento que es lanzado cuando nuestro cliente reciba datos del servidor 
    Public Event DatosRecibidos(ByVal datos As String)

    ' Creamos el constructor de la clase y le pasamos una variable de 
    ' tipo ClsConfiguracionSM para que la clase pueda funcionar 
    Public Sub New(ByVal Config As ClsConfiguracionSM)
        mConfig = Config
    End Sub

    ' Devuelve un valor que indica si el cliente esta conectado 
    Public ReadOnly Property Conectado() As Boolean
        Get
            Return Not Stm Is Nothing
        End Get
    End Property

    ' Deshabilita el lanzamiento de eventos, de esta manera podemos cerrar una conexion 
    ' sin que la clase lance el evento ConexionTerminada 
    Public Sub DeshabilitarEventos()
        ' Nothing here sets the flag back to True, so after this call no instance raises
        ' DatosRecibidos or ConexionTerminada again.
        mEventosHabilitados = False
    End Sub

    ' Establece la conexión al servidor 
    Public Function Conectar() As String
        ' Comenzamos cerrando cualquier conexion que se encuentre abierta, dado que 
        ' no es posible tener dos conexiones simultaneas con un mismo cliente 
        If Conectado = True Then cerrarConexion()

        ' Creamos un TcpClient que nos servira para conectarnos al servidor 
        With New TcpClient
            Try
                ' Realizamos la conexión al servidor 
                .Connect(mConfig.IpEP)
                ' Rescatamos el NetworkStream 
                Stm = .GetStream()

                ' Enviamos el código 000 con el id del local
                Call EnviarMensaje("#000#" & mConfig.IdLocal)

                ' Iniciamos el hilo de ejecución para leer el socket 
                Dim t = New Thread(AddressOf LeerSocket)
                ' The reader thread starts only after the branch announcement is written, so the
                ' id is sent before reading begins. It reads this connection's stream only.
                t.Start(Stm)

                ' Lanzamos el evento de conexion establecida 
                RaiseEvent ConexionEstablecida()

            Catch ex As Exception
                ' Si hubo un error en la comunicación retornamos el mensaje 
                Return ex.Message
            End Try
        End With
        ' An empty string means connected. Any other value is the exception message.
        Return ""
    End Function

    ' Corta la conexion actual con el servidor 
    Public Sub cerrarConexion()
        ' Closing the stream ends the pending Read in LeerSocket. That thread then raises
        ' ConexionTerminada if events are enabled.
        If Conectado() Then Stm.Close()
        Stm = Nothing
    End Sub

    ' Envia un mensaje al servidor 
    Public Sub EnviarMensaje(ByVal Mensaje As String)
        ' Creamos un buffer en el que guardaremos nuestro mensaje 
        Dim buffer As Byte() = Encoding.UTF8.GetBytes(Mensaje)

        ' Si estamos conectados escribimos el buffer en el NetworkStream 
        If Conectado = True Then
            ' No delimiter or length is added, and TCP may join or split writes. When not
            ' connected, the message is dropped without error.
            Stm.Write(buffer, 0, buffer.Length)
            Stm.Flush()
        End If
    End Sub

    ' Leer el socket buscando datos enviados por el servidor
    Private Sub LeerSocket(ByVal Flujo As Object)
        Dim StmLectura As Stream = CType(Flujo, Stream)
        ' Creamos un buffer para leer los datos 
        Dim buffer(1024) As Byte

        While True
            Try
                ' Borramos el buffer para no tomar datos viejos 
                Array.Clear(buffer, 0, buffer.Length)

                ' Preguntamos si recibimos datos, sino recibio nada cerramos la conexión 
                Dim Leidos As Integer = StmLectura.Read(buffer, 0, buffer.Length)
                If Leidos = 0 Then StmLectura.Close() : Exit While

                ' Leemos los datos y los enviamos al usuario 
                If mEventosHabilitados = True Then
                    ' One event is raised per read, and a read can hold part of a message or
                    ' several of them.
                    RaiseEvent DatosRecibidos(Encoding.UTF8.GetString(buffer, 0, Leidos))

                End If
            Catch ex As Exception
                ' Si hubo un error, cerramos el bucle 
                Exit While
            End Try
        End While

        ' Cambiamos el valor de Stm a nothing para indicar que estamos desconectados 
        ' (only if no later Conectar has put a new connection in its place)
        Interlocked.CompareExchange(Stm, Nothing, StmLectura)

        ' Llamamos al evento de ConexionTerminada 
        If mEventosHabilitados = True Then RaiseEvent ConexionTerminada()
    End Sub

    ''' <summary>
    ''' Returns 0 after appending and -1 if the write fails. With ruta "C:\Logs" and tipo 0, the
    ''' entry "&lt;current date&gt;&gt; text" is appended to "C:\Logs\ChatSrv.log".
    ''' </summary>
    Public Function Escribir_log(ByVal ruta As String, ByVal log As String, ByVal tipo As Integer) As Integer
        ' Preguntamos si el directorio con el log existe, sino, lo creamos
        If My.Computer.FileSystem.DirectoryExists(ruta) = False Then
            My.Computer.FileSystem.CreateDirectory(ruta)
        End If
        ' Evaluamos el tipo de archivo que vamos a escribir
        Select Case tipo
            Case 0
                ruta = ruta & "\ChatSrv.log"
        End Select
        ' Le añadimos a la cadena el fecha y hora actual y un salto de linea
        log = CStr(Date.Now) & "> " & log & vbNewLine
        ' grabamos los datos
        Try
            My.Computer.FileSystem.WriteAllText(ruta, log, True)
        Catch
            Return -1
        End Try
        Return 0
    End Function


End Class
