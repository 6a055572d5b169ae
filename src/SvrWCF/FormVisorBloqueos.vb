' Shows a lock data set and keeps a log of broadcast messages and the web socket server's
' subscription list. Mostrar registers the form as the server's logger, binds the lock data, fills
' the subscription table and then opens the form modally. Each message the server passes to
' AnyadirMensage is added with a timestamp and refreshes the subscriptions, and closing the form
' unregisters it as logger.
Imports QualaVik

Public Class FormVisorBloqueos
    Implements ILogWebSockets
    Private mServidorBroadcast As RenverelWebSocketServer


    Public Sub Mostrar(ObjetoWCF As Bloqueo, ServidorBroadcast As RenverelWebSocketServer)
        mServidorBroadcast = ServidorBroadcast
        mServidorBroadcast.SetLogger(Me)
        Me.BloqueosBindingSource.DataSource = ObjetoWCF.DsBloqueosyUsuariosMemoria
        ActualizagridsBroadcast()
        ' ShowDialog blocks here until the form is closed.
        Me.ShowDialog()
    End Sub
    Sub AnyadirMensage(ByVal Msg As String) Implements ILogWebSockets.AnyadirMensage
        ' Callers may be on another thread, so Invoke runs the update on the form's thread before
        ' the data set bound to it changes.
        If InvokeRequired Then
            Invoke(New MethodInvoker(Sub() ActualizaLogYBroadcast(Msg)))
        Else
            ActualizaLogYBroadcast(Msg)
        End If
    End Sub

    Sub ActualizaLogYBroadcast(ByVal Msg As String)
        DsBroadcast.Cadenas.AddCadenasRow(Date.Now, Msg)
        ActualizagridsBroadcast()
    End Sub

    Sub ActualizagridsBroadcast()
        ' Binding is suspended while the table is cleared and rebuilt from the server's
        ' dictionary.
        SuscripcionesBindingSource.SuspendBinding()
        Me.DsBroadcast.Suscripciones.Clear()
        For Each k In mServidorBroadcast.GetDicSuscripciones
            DsBroadcast.Suscripciones.AddSuscripcionesRow(k.Key, k.Value)
        Next
        SuscripcionesBindingSource.ResumeBinding()
    End Sub

    Protected Overrides Sub OnFormClosing(e As System.Windows.Forms.FormClosingEventArgs)
        MyBase.OnFormClosing(e)
        ' Unregisters the form so later messages are no longer routed to it.
        mServidorBroadcast.SetLogger(Nothing)
    End Sub
End Class
