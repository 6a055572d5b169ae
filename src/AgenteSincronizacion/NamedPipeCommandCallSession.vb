Imports System.IO.Pipes

''' <summary>
''' Canal entre una llamada de comando
''' </summary>
Public Class NamedPipeCommandCallSession
    Implements ICommandCallSession

    Protected _Stream As NamedPipeClientStream
    Private _Log As ILog

    Public Sub New(Canal As NamedPipeClientStream, log As ILog)
        _Stream = Canal
        If log Is Nothing Then
            _Log = New LogEnNULL
        Else
            _Log = log
        End If
    End Sub

    ''' <summary>
    ''' Indica si el canal está en funcionamiento.
    ''' </summary>
    ''' <returns></returns>
    Public Function IsConnected() As Boolean Implements ICommandCallSession.IsConnected
        If _Stream Is Nothing Then
            Return False
        End If
        Return _Stream.IsConnected
    End Function

    ''' <summary>
    ''' Informar de que la conexión se va a cerrar
    ''' </summary>
    Public Sub Close() Implements ICommandCallSession.Close
        If _Stream IsNot Nothing Then
            _Stream.Close()
        End If
    End Sub


    ''' <summary>
    ''' Sirve para llamar a un comando que esté en el Agente cliente.
    ''' Serializa los parámetros, envía el comando al Agente Cliente, espera, 
    ''' y recibe y deserializa el resultado del comando.
    ''' </summary>
    ''' <param name="Comando"></param>
    ''' <remarks></remarks>
    Public Sub Invoke(Comando As ICommandDTO) Implements ICommandCallSession.Invoke

        If Comando Is Nothing Then Return
        If Not IsConnected() Then
            Comando.onException("Conexión no establecida")
            Return
        End If

        Dim ListaBytesParmSerializada As List(Of Byte())
        Try
            ' Serializar los parámetros
            ListaBytesParmSerializada = Comando.SerializeRequest()

            ' Insertamos el índice en la posición 0
            ListaBytesParmSerializada.Insert(0, BitConverterLittleEndianSafe.GetBytes(Comando.Index))
        Catch ex As Exception
            Comando.onException("ERROR AL SERIALIZAR PARÁMETROS DEL COMANDO: " & Comando.Index)
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR AL SERIALIZAR PARÁMETROS DEL COMANDO: {0}", Comando.Index), ex))
            Return
        End Try

        _Log.AnyadirMensaje("Enviando comando {0}:{1}", Comando.Index, Comando.ToString)

        Dim ListaBytesResultadoSerializado As List(Of Byte())
        Try
            ' Ejecutar el comando
            ListaBytesResultadoSerializado = Invoke(ListaBytesParmSerializada)
        Catch ex As Exception
            Comando.onException("ERROR AL EJECUTAR COMANDO: " & Comando.Index)
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR AL EJECUTAR COMANDO: {0}", Comando.Index), ex))
            Return
        End Try


        Try
            ' Deserializar el resultado del comando
            Comando.DeserializeResult(ListaBytesResultadoSerializado)
        Catch ex As Exception
            Comando.onException("ERROR AL DESERIALIZAR PARÁMETROS DEL COMANDO: " & Comando.Index)
            _Log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion(String.Format("ERROR AL DESERIALIZAR PARÁMETROS DEL COMANDO: {0}", Comando.Index), ex))
            Return
        End Try


    End Sub


    ''' <summary>
    ''' Primitiva para enviar bytes
    ''' </summary>
    ''' <param name="Comando"></param>
    ''' <returns></returns>
    Public Function Invoke(Comando As List(Of Byte())) As List(Of Byte()) Implements ICommandCallSession.Invoke
        If _Stream Is Nothing Then Return Nothing

        StreamByteFraming.WriteListOfBytes(_Stream, Comando)

        Dim ListaRetorno As List(Of Byte())
        ListaRetorno = StreamByteFraming.ReadListOfBytes(_Stream)
        Return ListaRetorno
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            Me.Close()
        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic agrega este código para implementar correctamente el modelo Desechable.
    Public Sub Dispose() Implements ICommandCallSession.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(bDisposing As Boolean).
        Dispose(True)
    End Sub

#End Region

End Class
