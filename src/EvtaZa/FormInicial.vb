Public Class FormInicial
    Private _Procesando As Boolean

    Private Sub FormInicial_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim Instalador As InstaladorAplicacion = Nothing

        ' The flag is set once and never cleared, so the wizard sequence runs at most once per
        ' form.
        If _Procesando Then
            Exit Sub
        End If
        _Procesando = True

        '------------------------------------------------------------------------------------------
        ' Configuracion:
        '  Antes de nada, leemos la configuración del sistema.
        '  No se inicia ningún programa hasta saber si aceptan el aviso de derechos de terceros
        InstaladorConfig.InicializaConfiguracion()

        '------------------------------------------------------------------------------------------
        ' Presentación inicial:
        ' Rellenamos la etiqueta del título principal con los datos de versión / fecha
        _ConfigurarControlesVisuales()


        '------------------------------------------------------------------------------------------
        ' Comprobación de derechos de terceros:
        ' Comprobación de aceptación de avisos legales de terceros
        Dim AvisoLegalAceptado As Boolean
        Using F As New FormAvisoLegal
            AvisoLegalAceptado = F.AceptarAvisoLegal()
            ' Declining the notice closes the form before any check or installation runs.
            If Not AvisoLegalAceptado Then
                Me.Close()
                Exit Sub
            End If
        End Using

        '------------------------------------------------------------------------------------------
        ' Comprobaciones previas:
        ' Comprobación datos del cliente, ordenador o usuario:
        Using FCheck As New FormCheck
            Dim CancelaProceso As Boolean
            CancelaProceso = FCheck.LanzarCheckGeneral(Me)
            ' A True result means the checks asked to stop, not that they passed.
            If CancelaProceso Then
                Me.Close()
                Exit Sub
            End If
        End Using


        '------------------------------------------------------------------------------------------
        ' Proceso de instalación. Selección de lo que se va a instalar:
        '  Procedemos a mostrar al usuario las aplicaciones disponibles para su instalación.
        If InstaladorConfig.ListaAplicaciones.Count > 0 Then
            ' With no applications configured the selection is skipped and Instalador stays
            ' Nothing, so nothing is installed.
            Using FApp As New FormSeleccionAplicacion
                Instalador = FApp.PreguntarUsuario(Me)
            End Using
        End If

        '------------------------------------------------------------------------------------------
        ' Proceso de instalación:
        If Not Instalador Is Nothing Then
            ' Installation runs only when the selection returned an installer; otherwise the form
            ' just closes.
            Using FPro As New FormProgresoInstalacion
                FPro.RealizarInstalacion(Me, Instalador)
            End Using
        End If

        '------------------------------------------------------------------------------------------
        ' Proceso de cierre:
        Me.Close()

    End Sub

    Private Sub _ConfigurarControlesVisuales()
        ' The version is appended to the existing title text, so a second call would append it
        ' again.
        Me.lblTitulo.Text &= String.Format(" (v{0})", InstaladorConfig.VersionInstalador)
        ' The version and date strip stays hidden when sVersion is empty.
        If InstaladorConfig.sVersion <> "" Then
            Me.lblVersionFecha.Text = String.Format("Versión: {0}  -  Fecha: {1}", InstaladorConfig.sVersion, InstaladorConfig.Fecha.ToShortDateString)
            Me.lblVersionFecha.Visible = True
        End If
        Me.BringToFront()
        ' DoEvents lets the labels repaint before the modal dialogs start.
        My.Application.DoEvents()

    End Sub

End Class
