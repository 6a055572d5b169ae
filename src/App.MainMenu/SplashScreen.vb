Public Class SplashScreen

    Private statusChangedCallback As StatusChangedHandler
    Private actionCallback As ActionHandler
    Private completedCallback As CallbackHandler

    ''' <summary>
    ''' Each status update reaches the handler as one plain string.
    ''' </summary>
    Public Delegate Sub StatusChangedHandler(ByVal Status As String)

    Public Delegate Sub ActionHandler()
    Public Delegate Sub CallbackHandler()

    ''' <summary>
    ''' The start-up's messages (zClsAplicacion's splash events) come from the start's thread and
    ''' reach this window, which runs on its own, through the callbacks: the status line, hiding it
    ''' while a dialog is asked, showing it again when that is done.
    ''' </summary>
    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        VersionLabel.Text = CapaUtil.zClsAplicacion.CadenaVersion
        VersionLabel.Visible = True
        statusChangedCallback = Sub(Status) StatusText.Text = Status
        actionCallback = AddressOf Hide
        completedCallback = AddressOf Show
        AddHandler CapaUtil.zClsAplicacion.MostrarMensaje, AddressOf zClsAplicacion_MostrarMensaje
        AddHandler CapaUtil.zClsAplicacion.OcultarMensajes, AddressOf zClsAplicacion_OcultarMensajes
        AddHandler CapaUtil.zClsAplicacion.MostrarMensajes, AddressOf zClsAplicacion_MostrarMensajes
    End Sub

    Private Sub SplashScreen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler CapaUtil.zClsAplicacion.MostrarMensaje, AddressOf zClsAplicacion_MostrarMensaje
        RemoveHandler CapaUtil.zClsAplicacion.OcultarMensajes, AddressOf zClsAplicacion_OcultarMensajes
        RemoveHandler CapaUtil.zClsAplicacion.MostrarMensajes, AddressOf zClsAplicacion_MostrarMensajes
    End Sub

    Private Sub zClsAplicacion_MostrarMensaje(ByVal Mensaje As String)
        If IsHandleCreated Then Invoke(statusChangedCallback, Mensaje)
    End Sub

    Private Sub zClsAplicacion_OcultarMensajes()
        If IsHandleCreated Then Invoke(actionCallback)
    End Sub

    Private Sub zClsAplicacion_MostrarMensajes()
        If IsHandleCreated Then Invoke(completedCallback)
    End Sub

End Class
