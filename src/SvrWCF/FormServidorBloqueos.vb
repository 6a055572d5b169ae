' Runs a lock server that lives in the system tray. On load it reads the port settings, hosts the
' in-memory Bloqueo object over net.tcp under Ibloqueo, and optionally starts a WebSocket server
' on the broadcast port. Any startup failure shows a message and closes the form. The grid, the
' unlock button and the viewer window all work on that same Bloqueo instance. Grid binding is
' suspended while the form is hidden and resumed when it becomes visible, and closing the form
' stops both servers.
Imports System.ServiceModel
Imports QualaVik


Public Class FormServidorBloqueos
    Inherits Form

    'Objeto WCF En Memoria
    Private ObjetoWCF As New Bloqueo
    Private _GestorServicios As ClsGestorServiciosWCFEnPuerto
    ''' <summary>
    ''' Stays Nothing when PuertoBroadcast is 0 or less, which is why closing checks it and why the
    ''' viewer may receive Nothing.
    ''' </summary>
    Private _WsServidor As RenverelWebSocketServer
    Private _ConfigPuertos As ClsConfigBloqueos


    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)

        NotifyIcon1.Icon = My.Resources.wcf
        NotifyIcon1.ContextMenuStrip = menu_wcf

        ClsDebug.Init()

        ClsDebug.AddLog("++++++++++ Load DE FormServidorBloqueos ++++++++++")

        lbl_ip.Text = String.Format("SERVIDOR DE BLOQUEOS v{0}", InfoVersion.VersionSubversion1)

        ' Must run before either server starts, since both ports come from this configuration.
        _ConfigPuertos = ClsConfigBloqueosIO.Cargar

        'INICIAMOS EL SERVIDOR WCF
        Try
            _GestorServicios = New ClsGestorServiciosWCFEnPuerto(_ConfigPuertos.PuertoBloqueos, "net.tcp")

            _GestorServicios.AddServicio(GetType(Ibloqueo), ObjetoWCF)

            _GestorServicios.ArrancarServicios()

        Catch ex As AddressAlreadyInUseException
            MessageBox.Show("Puerto de Comunicaciones Ocupado", "Error Servidor de Bloqueos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Return
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Servidor de Bloqueos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Return
        End Try

        ' Creating a Websocket Server on the broadcast port
        Try
            ' Broadcast is optional: a port of 0 or a negative value skips the WebSocket server
            ' entirely.
            If _ConfigPuertos.PuertoBroadcast > 0 Then
                _WsServidor = New RenverelWebSocketServer(_ConfigPuertos.PuertoBroadcast)

                Dim ret As String = ""

                ' ServiceStart reports failure as a non-empty string rather than an exception, so
                ' both paths end in the same message-and-close handling.
                ret = _WsServidor.ServiceStart

                If ret <> "" Then
                    MessageBox.Show(ret, "Error Servidor broadcast", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Close()
                    Return
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Servidor broadcast", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Return
        End Try

        '----------- DATAGRID VIEW
        UsuariosBindingSource.DataSource = ObjetoWCF.DsBloqueosyUsuariosMemoria
        ' Suspended at once because OnShown hides the form right away. VisibleChanged resumes the
        ' binding only while the grid can be seen.
        UsuariosBindingSource.SuspendBinding()

        ' The argument list is compared by exact string, so only an argument written as
        ' "visorlogs" in lower case shows the button.
        btnEspia.Visible = My.Application.CommandLineArgs.Contains("VisorLogs".ToLower)
    End Sub

    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        ' Hiding after the first show makes the application start in the tray. Double-clicking the
        ' icon or using the menu brings it back.
        Visible = False
    End Sub

    Private Sub FormServidorBloqueos_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            Me.UsuariosBindingSource.ResumeBinding()
            Me.BringToFront()
        Else
            Me.UsuariosBindingSource.SuspendBinding()
        End If
    End Sub

    Private Sub FormServidorBloqueos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Errors are swallowed so the close and the log line always go ahead, even when
            ' startup failed before the manager existed.
            _GestorServicios.PararServicios()

            If _WsServidor IsNot Nothing Then
                _WsServidor.ServiceStop()
            End If
        Catch ex As Exception

        End Try
        ClsDebug.AddLog("---------- FormClosing DE FormServidorBloqueos ----------")
    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        If e.Button = MouseButtons.Right Then NotifyIcon1.ContextMenuStrip = menu_wcf
    End Sub


    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.WindowState = FormWindowState.Normal
        MyBase.Show()
    End Sub

    Private Sub CerrarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CerrarToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub OcultarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OcultarToolStripMenuItem.Click
        If Not Me.Visible Then
            Me.Visible = True
        Else
            Me.Visible = False
        End If
    End Sub

    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        Dim RESPUESTA As Integer

        ' Button2, which is Cancel, is the default, so pressing Enter keeps the server running.
        RESPUESTA = MessageBox.Show("AL SALIR SE PERDERÁN TODOS LOS BLOQUEOS. ¿DESEA CONTINUAR?", "¡ A T E N C I Ó N !", _
                                    MessageBoxButtons.OKCancel, MessageBoxIcon.Information, _
                                    MessageBoxDefaultButton.Button2)

        If Not RESPUESTA = Windows.Forms.DialogResult.OK Then Return

        Me.Close()
    End Sub

    Private Sub btn_desbloquear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_desbloquear.Click
        Dim IdMaquina As String
        Dim IdAplicacion As String

        If UsuariosDataGridView.CurrentRow IsNot Nothing Then

            ' Cells are looked up by column name. The machine and application ids from the
            ' selected row are passed to the same service object that the clients use.
            IdMaquina = UsuariosDataGridView.CurrentRow.Cells("GridIdMaquina").Value.ToString
            IdAplicacion = UsuariosDataGridView.CurrentRow.Cells("GridIdAplicacion").Value.ToString

            ObjetoWCF.Logout(IdMaquina, IdAplicacion)
        End If
    End Sub

    Private Sub btn_ocultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ocultar.Click
        Me.Visible = False
    End Sub

    Private Sub FormServidorBloqueos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then e.Handled = True
    End Sub

    Private Sub TraducirFormulario()

    End Sub


    Private Sub btnEspia_Click(sender As Object, e As EventArgs) Handles btnEspia.Click
        ' Receives the shared service object and the WebSocket server, which is Nothing when
        ' broadcast is off. The viewer is disposed when Mostrar returns.
        Using FV As New FormVisorBloqueos
            FV.Mostrar(ObjetoWCF, _WsServidor)
        End Using
    End Sub
End Class
