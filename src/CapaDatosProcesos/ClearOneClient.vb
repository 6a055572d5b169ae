Imports CapaDatosProcesos.ClearOne.Configuracion

Public Class ClearOneClient

    Private ReadOnly _endPoint As Net.IPEndPoint
    Private ReadOnly _log As CapaUtil.ILog
    ''' <summary>
    ''' Frame markers are ReadOnly references, but the array bytes stay writable.
    ''' </summary>
    Private ReadOnly _startFrame As Byte()
    Private ReadOnly _endFrame As Byte()
    Private ReadOnly _config As ClsClearOnePOCOConfig


    ''' <summary>
    ''' The ClearOne service listens on this machine's configured port; frames start with STX and end
    ''' with ETX.
    ''' </summary>
    Public Sub New(ByVal config As ClsClearOnePOCOConfig, ByVal log As CapaUtil.ILog)
        _config = config
        _log = log
        _endPoint = New Net.IPEndPoint(Net.IPAddress.Loopback, config.Puerto)
        _startFrame = {&H2}
        _endFrame = {&H3}
    End Sub

    ''' <summary>
    ''' Sends one operation (client, shop, till, operation, amount in cents, DCC, reference, fields
    ''' separated by "|") and returns the service's answer fields: result code, authorisation, card,
    ''' text, operation number.
    ''' </summary>
    Public Function Enviar(ByVal operacion As PaymentGatewayManager.Operacion, ByVal importe As Decimal, ByVal referencia As String) As String()
        Dim mensaje As String = String.Join("|", _config.Cliente, _config.Tienda, _config.Tpv, CInt(operacion), CLng(Math.Round(importe * 100D)), If(_config.DCC, 1, 0), referencia)
        Using cliente As New Net.Sockets.TcpClient
            cliente.Connect(_endPoint)
            cliente.ReceiveTimeout = 180000
            Using flujo As Net.Sockets.NetworkStream = cliente.GetStream()
                Dim cuerpo() As Byte = Text.Encoding.UTF8.GetBytes(mensaje)
                flujo.Write(_startFrame, 0, _startFrame.Length)
                flujo.Write(cuerpo, 0, cuerpo.Length)
                flujo.Write(_endFrame, 0, _endFrame.Length)
                Dim recibido As New IO.MemoryStream
                Dim dentro As Boolean = False
                Do
                    Dim b As Integer = flujo.ReadByte()
                    If b < 0 Then Exit Do
                    If b = _startFrame(0) Then
                        dentro = True
                    ElseIf b = _endFrame(0) Then
                        Exit Do
                    ElseIf dentro Then
                        recibido.WriteByte(CByte(b))
                    End If
                Loop
                Dim respuesta As String = Text.Encoding.UTF8.GetString(recibido.ToArray())
                _log?.AnyadirMensaje(String.Format("CLEARONE {0} -> {1}", mensaje, respuesta))
                Return respuesta.Split("|"c)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' True when the service accepts a connection.
    ''' </summary>
    Public Function Conectar() As Boolean
        Try
            Using cliente As New Net.Sockets.TcpClient
                cliente.Connect(_endPoint)
                Return cliente.Connected
            End Using
        Catch ex As Net.Sockets.SocketException
            _log?.AnyadirMensaje(String.Format("CLEARONE {0}: {1}", _endPoint, ex.Message))
            Return False
        End Try
    End Function
End Class
