''' <summary>
''' Client side of one command exchange over a TcpStream: Invoke(ICommandDTO) serializes the
''' command's request, puts its Index in front as the first frame, sends the frames and reads the
''' framed reply through Invoke(List), then lets the command deserialize the result. Failures at
''' each step are reported to the command through onException and logged, not thrown to the caller.
''' Close and Dispose release the stream once; after that IsConnected is False and Invoke reports no
''' connection or returns Nothing.
''' </summary>
Public Class TcpCommandCallSession
    Implements ICommandCallSession

    Protected _Stream As TcpStream
    Private _Log As ILog

#Region "IDisposable Support"
    Private disposedValue As Boolean

    Public Sub New(Canal As TcpStream, log As ILog)
        _Stream = Canal

        ' A missing log becomes a LogEnNULL, so later logging calls need no null checks.
        If log Is Nothing Then
            _Log = New LogEnNULL
        Else
            _Log = log
        End If
    End Sub

    Public Function IsConnected() As Boolean Implements ICommandCallSession.IsConnected
        If _Stream Is Nothing Then Return False
        Return _Stream.IsConnected
    End Function

    Public Sub Close() Implements ICommandCallSession.Close
        If _Stream IsNot Nothing Then
            _Stream.Flush()
            _Stream.Close()
            _Stream.Dispose()
            ' Clearing the field makes a second Close, and the Dispose that follows, do nothing.
            _Stream = Nothing
        End If
    End Sub

    Public Sub Invoke(Comando As ICommandDTO) Implements ICommandCallSession.Invoke
        If Comando Is Nothing Then Exit Sub

        If Not IsConnected() Then
            Comando.onException("Conexión no establecida")
            _Log.AnyadirMensaje("Conexión no establecida en comando: {0}", Comando.ToString)
            Exit Sub
        End If

        Dim LCParametros As List(Of Byte())
        Dim lcResultado As List(Of Byte())

        Try
            LCParametros = Comando.SerializeRequest
            ' The receiving side sees the command Index as frame 0 followed by the request frames;
            ' a request of two frames is sent as three.
            LCParametros.Insert(0, BitConverterLittleEndianSafe.GetBytes(Comando.Index))
        Catch ex As Exception
            Comando.onException("ERROR AL SERIALIZAR PARÁMETROS DEL COMANDO: " & Comando.Index)
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR AL SERIALIZAR PARÁMETROS DEL COMANDO: {0}", Comando.Index), ex))
            Exit Sub
        End Try

        _Log.AnyadirMensaje("Enviando Comando: {0}", Comando.ToString)


        Try
            ' Exceptions from writing or reading the stream, such as a send timeout or a dropped
            ' connection, end up here.
            lcResultado = Invoke(LCParametros)
        Catch ex As Exception
            Comando.onException("ERROR AL EJECUTAR COMANDO: " & Comando.Index)
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR AL EJECUTAR COMANDO: {0}", Comando.Index), ex))
            Exit Sub
        End Try


        ' Al deserializar el resultado el array de bytes se convierte en estructuras de obejtos YA TIPADOS. 
        ' System procesa el resultado del command y puede devolver cualquier tipo de objeto, incluso NOTHING
        Try
            Comando.DeserializeResult(lcResultado)
        Catch ex As Exception
            Comando.onException("ERROR AL DESERIALIZAR PARÁMETROS DEL COMANDO: " & Comando.Index)
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR AL DESERIALIZAR PARÁMETROS DEL COMANDO: {0}", Comando.Index), ex))
            Exit Sub
        End Try

    End Sub


    Public Function Invoke(Comando As List(Of Byte())) As List(Of Byte()) Implements ICommandCallSession.Invoke
        ' Sends the frames and blocks until a whole framed reply is read; the caller gets Nothing
        ' if the stream was already closed.
        If _Stream Is Nothing Then Return Nothing

        Dim resultado As List(Of Byte())

        StreamByteFraming.WriteListOfBytes(_Stream, Comando)

        resultado = StreamByteFraming.ReadListOfBytes(_Stream)

        Return resultado

    End Function

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            ' Close runs whether or not disposing is True, and disposedValue keeps it to a single
            ' run.
            Close()
        End If
        Me.disposedValue = True
    End Sub


    ' Visual Basic agregó este código para implementar correctamente el patrón Disposable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(disposing As Boolean).
        Dispose(True)
    End Sub
#End Region


End Class
