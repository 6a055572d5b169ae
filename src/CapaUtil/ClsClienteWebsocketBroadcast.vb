Imports Newtonsoft.Json
Imports WebSocket4Net

''' <summary>
''' Broadcast client of the lock server (written
''' from ClsWCF_Cliente and the broadcast server's protocol): one WebSocket to ws://ip:port, each
''' message a WS_EmitArgs in JSON. A channel id is "general|specific"; subscribers get the values of
''' every notification on their channel.
''' </summary>
Public Class ClsClienteWebsocketBroadcast
    Implements ISuscriptorNotificador

    ''' <summary>
    ''' Raised when a message can't go out: there is no socket, it isn't open, or Send throws. The
    ''' sending call itself never throws, so a lost message shows up only here.
    ''' </summary>
    Public Event ErrorEnEnvio() Implements ISuscriptorNotificador.ErrorEnEnvio

    Private ReadOnly mUrl As String
    Private mSocket As WebSocket
    ''' <summary>
    ''' The list outlives each socket, so Conectar can subscribe every entry again. mBloqueo guards
    ''' it because messages are received on the socket's thread.
    ''' </summary>
    Private ReadOnly mSuscriptores As New List(Of IReceptorNotificaciones)
    Private ReadOnly mBloqueo As New Object

    Public Sub New(ByVal Ip As String, ByVal Puerto As Integer)
        mUrl = String.Format("ws://{0}:{1}/", Ip, Puerto)
    End Sub

    ''' <summary>
    ''' Opens the socket and waits up to 5 seconds. Returns "" when open, otherwise the error text.
    ''' Subscriptions made before are sent again.
    ''' </summary>
    Public Function Conectar() As String
        ' Closes any previous socket first, so calling Conectar again doesn't leave the old one
        ' open with its handlers still attached.
        Cerrar()
        ' Both Opened and Error set this event, so the wait ends at whichever comes first.
        Dim abierto As New Threading.ManualResetEvent(False)
        Dim sError As String = ""
        mSocket = New WebSocket(mUrl)
        AddHandler mSocket.Opened, Sub() abierto.Set()
        AddHandler mSocket.Error, Sub(s, e)
                                      sError = e.Exception.Message
                                      abierto.Set()
                                  End Sub
        AddHandler mSocket.MessageReceived, AddressOf MensajeRecibido
        mSocket.Open()
        If Not abierto.WaitOne(5000) Then Return "Timeout " & mUrl
        ' If Error fired, its message is returned. If the socket simply isn't Open, "No conectado
        ' " plus the URL is returned.
        If mSocket.State <> WebSocketState.Open Then Return If(sError = "", "No conectado " & mUrl, sError)
        SyncLock mBloqueo
            ' The new socket starts with no subscriptions sent, so each stored subscriber is sent
            ' again. A failed send raises ErrorEnEnvio while the lock is still held.
            For Each s In mSuscriptores
                Enviar(New WS_EmitArgs(enumComandos.Suscribe, {IdCanal(s)}, Nothing))
            Next
        End SyncLock
        Return ""
    End Function

    Public Sub Cerrar()
        If mSocket IsNot Nothing Then
            Try
                mSocket.Close()
            Catch ex As Exception
            End Try
            mSocket = Nothing
        End If
    End Sub

    ''' <summary>
    ''' With CadenaSuscripcion "Bloqueos" and SubCadenaSuscripcion "42" this gives "Bloqueos|42".
    ''' With an empty or Nothing SubCadenaSuscripcion it gives just "Bloqueos".
    ''' </summary>
    Private Shared Function IdCanal(suscriptor As IReceptorNotificaciones) As String
        If String.IsNullOrEmpty(suscriptor.SubCadenaSuscripcion) Then Return suscriptor.CadenaSuscripcion
        Return suscriptor.CadenaSuscripcion & "|" & suscriptor.SubCadenaSuscripcion
    End Function

    Private Sub Enviar(args As WS_EmitArgs)
        Try
            If mSocket Is Nothing OrElse mSocket.State <> WebSocketState.Open Then
                RaiseEvent ErrorEnEnvio()
                Return
            End If
            mSocket.Send(JsonConvert.SerializeObject(args))
        Catch ex As Exception
            RaiseEvent ErrorEnEnvio()
        End Try
    End Sub

    Private Sub MensajeRecibido(sender As Object, e As MessageReceivedEventArgs)
        Dim args As WS_EmitArgs
        Try
            ' Text that isn't valid WS_EmitArgs JSON is dropped without notice.
            args = JsonConvert.DeserializeObject(Of WS_EmitArgs)(e.Message)
        Catch ex As Exception
            Return
        End Try
        If args Is Nothing OrElse args.Comando <> enumComandos.Notificar OrElse args.Parametros Is Nothing OrElse args.Parametros.Length = 0 Then Return
        ' Splits only at the first "|", so "Bloqueos|42|x" gives "Bloqueos" and "42|x".
        Dim partes As String() = args.Parametros(0).Split({"|"c}, 2)
        Dim receptores As IReceptorNotificaciones()
        SyncLock mBloqueo
            ' A copy is taken under the lock, so the callbacks run outside it and may call
            ' Suscribir or DesSuscribir without changing the list being looped over.
            receptores = mSuscriptores.ToArray
        End SyncLock
        For Each r In receptores
            ' Only the general part is matched. Every subscriber of that channel receives a
            ' specific notification, whatever its own SubCadenaSuscripcion is.
            If r.CadenaSuscripcion <> partes(0) Then Continue For
            If partes.Length > 1 Then
                r.RecibidaNotificacionEspecifica(partes(1), args.Valores)
            Else
                r.RecibidaNotificacionGeneral(args.Valores)
            End If
        Next
    End Sub

    Public Sub Suscribir(suscriptor As IReceptorNotificaciones) Implements ISuscriptorNotificador.Suscribir
        SyncLock mBloqueo
            ' A duplicate isn't stored twice, but the Suscribe message is still sent on every
            ' call.
            If Not mSuscriptores.Contains(suscriptor) Then mSuscriptores.Add(suscriptor)
        End SyncLock
        ' When the socket isn't open, the subscriber stays stored and ErrorEnEnvio is raised. The
        ' next successful Conectar sends it again.
        Enviar(New WS_EmitArgs(enumComandos.Suscribe, {IdCanal(suscriptor)}, Nothing))
    End Sub

    Public Sub DesSuscribir(suscriptor As IReceptorNotificaciones) Implements ISuscriptorNotificador.DesSuscribir
        SyncLock mBloqueo
            ' The subscriber is removed locally even if the DesSuscribe message then fails to
            ' send.
            mSuscriptores.Remove(suscriptor)
        End SyncLock
        Enviar(New WS_EmitArgs(enumComandos.DesSuscribe, {IdCanal(suscriptor)}, Nothing))
    End Sub

    Public Sub EmitirNotificacion(suscriptor As IReceptorNotificaciones, ValoresNotificacion() As String) Implements ISuscriptorNotificador.EmitirNotificacion
        Enviar(New WS_EmitArgs(enumComandos.Notificar, {IdCanal(suscriptor)}, ValoresNotificacion))
    End Sub

    Public Sub EmitirNotificacion(suscriptor As IReceptorNotificaciones, ValorNotificacion As String) Implements ISuscriptorNotificador.EmitirNotificacion
        EmitirNotificacion(suscriptor, New String() {ValorNotificacion})
    End Sub

    Public Sub EmitirNotificacion(suscriptor As IReceptorNotificaciones) Implements ISuscriptorNotificador.EmitirNotificacion
        EmitirNotificacion(suscriptor, New String() {})
    End Sub

End Class
