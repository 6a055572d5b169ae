''' <summary>
''' Runs an installation inside a modal progress window. RealizarInstalacion attaches the installer,
''' shows the form, and detaches the installer once the dialog closes. After the form is shown, the
''' installation runs on the UI thread. Its three levels of progress events update two labels and a
''' progress bar, pumping messages so the window keeps repainting. The final-message event hides the
''' window before reporting the outcome.
''' </summary>
Public Class FormProgresoInstalacion
    Private WithEvents _Instalador As InstaladorAplicacion
    Private _Procesando As Boolean

    Public Sub RealizarInstalacion(ByVal FPadre As Form, ByVal Instalador As InstaladorAplicacion)


        Me._Instalador = Instalador

        Me.lblNivel1.Text = ""
        Me.lblNivel2.Text = ""
        Me.ShowDialog(FPadre)

        Me._Instalador = Nothing

    End Sub

    Private Sub FormProgresoInstalacion_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The flag is never reset, so this form instance starts the installation only once, even
        ' if Shown fires again.
        If (Me._Procesando = True) Then Exit Sub
        Me._Procesando = True
        ' Lets the window finish painting before the blocking installation call starts.
        Application.DoEvents()

        Me._Instalador.IniciarInstalacion()
        Me.Close()
    End Sub

    Private Sub _Instalador_ProgresoNivel1(Mensaje As String) Handles _Instalador.ProgresoNivel1
        Me.lblNivel1.Text = Mensaje
        Me.lblNivel2.Text = ""
        Me.ProgressBar.Visible = False
        Application.DoEvents()
    End Sub
    Private Sub _Instalador_ProgresoNivel2(Mensaje As String) Handles _Instalador.ProgresoNivel2
        Me.lblNivel2.Text = Mensaje
        Me.ProgressBar.Visible = False
        Application.DoEvents()
    End Sub
    Private Sub _Instalador_ProgresoNivel3(Mensaje As String, Realizado As Integer, TotalTareas As Integer) Handles _Instalador.ProgresoNivel3
        Me.lblNivel2.Text = Mensaje
        Me.ProgressBar.Visible = True
        Me.ProgressBar.Maximum = TotalTareas
        ' Maximum is set before Value so that Value stays within the bar's range.
        Me.ProgressBar.Value = Realizado
        Application.DoEvents()
    End Sub

    Private Sub _Instalador_MensajeFinalInstalacion(ByVal Mensaje As String, ByVal icono As MessageBoxIcon) Handles _Instalador.MensajeFinalInstalacion
        ' Setting DialogResult and hiding the window means the result box is not shown on top of
        ' the progress window.
        Me.DialogResult = DialogResult.OK
        Me.Hide()
        MessageBox.Show(Mensaje, InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, icono)
    End Sub

End Class
