' Implements the logging interface by showing only the latest message in ProcessingLabel, moving
' the update onto the UI thread when called from another thread. The formatted overload and Borrar
' both route through the single-string overload.
Partial Class ReceiveDistributorDataForm
    Implements CapaUtil.ILog

    Private logEntries As List(Of String)

    ''' <summary>
    ''' Shows the message in the processing label (the log of the screen holds one message).
    ''' </summary>
    Public Sub AnyadirMensaje(Mensaje As String) Implements CapaUtil.ILog.AnyadirMensaje
        ' Invoke runs the assignment on the label's thread and waits for it to finish.
        If ProcessingLabel.InvokeRequired Then
            ProcessingLabel.Invoke(New MethodInvoker(Sub() ProcessingLabel.Text = Mensaje))
        Else
            ProcessingLabel.Text = Mensaje
        End If
    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements CapaUtil.ILog.AnyadirMensaje
        ' For example, ("{0} of {1}", 3, 10) shows "3 of 10".
        AnyadirMensaje(String.Format(format, args))
    End Sub

    Public Sub Borrar() Implements CapaUtil.ILog.Borrar
        AnyadirMensaje("")
    End Sub

    Public Property MaxMensajes As Integer = 1 Implements CapaUtil.ILog.MaxMensajes

    Public ReadOnly Property Activo As Boolean = True Implements CapaUtil.ILog.Activo

    Public Sub Activar() Implements CapaUtil.ILog.Activar
        ' _Activo is the read-only property's backing field, writable only inside the class.
        _Activo = True
    End Sub

    Public Sub Desactivar() Implements CapaUtil.ILog.Desactivar
        _Activo = False
    End Sub

End Class
