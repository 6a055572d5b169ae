' A tray-resident control window for the synchronisation agent. On load it takes an exclusive lock
' on a file beside the executable so that a second running copy refuses to start, then displays
' the listening port and access tokens held by MiAplicacion.Instancia. The port and token buttons
' change that shared instance through editor dialogs and then call ActualizaInformacionVisual to
' rebuild the display from it. The lock stream lives in FcTS until the form's Closed event
' releases it, and entry, exit and session-ending events are appended to an EntSal.txt log.
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports CapaRecursos

Public Class FormConsolaControl


    Inherits FormBaseVisualAS

    ''' <summary>
    ''' Stays False until the end of the first Shown event, so the /hide check, the SessionEnding
    ''' subscription and the "Entrada" log line run only once; later showings from the tray icon
    ''' skip them.
    ''' </summary>
    Dim ShownPrimeraVez As Boolean
    Dim ListaTokens As New List(Of (String, String))
    ''' <summary>
    ''' Handle on the lock file, opened with FileShare.None and kept open for the form's lifetime;
    ''' while it is open another process cannot open the same file, which is how a concurrent copy
    ''' is detected.
    ''' </summary>
    Dim FcTS As FileStream

    ''' <summary>
    ''' Subscribed in the first Shown event; writes the reason Windows gives for ending the session
    ''' to the same log as the entry and exit lines.
    ''' </summary>
    Private Sub SessionEnding(sender As Object, e As SessionEndingEventArgs)
        Dim Logs As ILog = New LogEnFichero("EntSal.txt")
        Logs.AnyadirMensaje("Apagando {0}", e.Reason)
    End Sub


    Private Sub FormConsolaControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' When the lock cannot be taken, the form closes before MiAplicacion is initialised, so
        ' this copy never starts its server; Closed still runs, and its release call finds FcTS
        ' unset and does nothing.
        If OnAplicacionTestearConcurrencia() = False Then

            ' Error! Sincronización de otro proceso en marcha
            zMsgBoxAS.MostrarMensaje("AGENTE SINCRONIZACIÓN: ERROR DE CONCURRENCIA AL INICIAR LA APLICACIÓN", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()

        Else

            ' File logging is switched on only if a logs.txt file exists next to the executable,
            ' and the label then shows that it is active.
            If File.Exists(My.Application.Info.DirectoryPath + "\" + "logs.txt") Then
                LogsMasivos.ActivarLogFichero()
                LabelLogs.Visible = True
            End If

            NotifyIcon1.Icon = My.Resources.AgenteSincronizacion
            ' Must run before ActualizaInformacionVisual and the auto-start reads below, since
            ' both use MiAplicacion.Instancia.
            MiAplicacion.InicializarInstancia()
            ActualizaInformacionVisual()
            CheckAutoArranqueWindows.Checked = MiAplicacion.Instancia.AutoArranqueActivo
            CheckAutoArranqueWindows.Enabled = MiAplicacion.Instancia.AutoArranqueModificable()
            cmdTest.Visible = False
        End If

    End Sub

    Private Sub FormConsolaControl_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Call OnAplicacionTestearConcurrenciaLiberar()
        Dim Logs As ILog = New LogEnFichero("EntSal.txt")
        Logs.AnyadirMensaje("Salida")
    End Sub


    Private Sub FormConsolaControl_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' With the /hide argument the window hides itself right after its first showing, leaving
        ' only the tray icon, which can show it again.
        If ShownPrimeraVez = False AndAlso My.Application.CommandLineArgs.Contains("/hide") Then
            Me.Hide()
        End If
        If ShownPrimeraVez = False Then
            AddHandler SystemEvents.SessionEnding, AddressOf SessionEnding
            Dim LogInicioFin As ILog = New LogEnFichero("EntSal.txt")
            LogInicioFin.AnyadirMensaje("Entrada")
        End If


        ShownPrimeraVez = True

    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick


        Me.Visible = True
        Me.Activate()
        Me.Focus()
        Me.BringToFront()



    End Sub

    Private Sub FormServidorBloqueos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is marked as handled here; other keys pass through untouched.
        If (e.KeyCode = Keys.F4) AndAlso (e.Alt = True) Then
            e.Handled = True
            Return
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the whole display from the shared instance; items and columns are cleared first so
    ''' repeated calls do not duplicate them, and the error provider is cleared so an old port error
    ''' disappears once the server starts.
    ''' </summary>
    Private Sub ActualizaInformacionVisual()
        lblVersion.Text = String.Format("{0}.{1}{2}", InfoVersion.v, InfoVersion.sv, InfoVersion.r)

        Me.ErrorProviderBase.Clear()
        InfoPuertoEscucha.Text = MiAplicacion.ServerTcpAgenteCentralPuerto.ToString()


        ' Any non-empty text from ErrorInicializacionServidorIP is shown as an error icon beside
        ' the port.
        If MiAplicacion.Instancia.ErrorInicializacionServidorIP() <> "" Then
            Me.ErrorProviderBase.SetError(InfoPuertoEscucha, MiAplicacion.Instancia.ErrorInicializacionServidorIP())
        End If

        ListViewTokens.Items.Clear()

        ListViewTokens.Columns.Clear()
        With ListViewTokens
            .View = View.Details
            .FullRowSelect = True
            .Columns.Add("Token", 250)
            .Columns.Add("Descripción", 250)
        End With

        For Each Elemento As MiAplicacion.TokenAcceso In MiAplicacion.Instancia.ListaTokensAcceso
            ' The token becomes the item's Text, which the edit and delete handlers read back to
            ' identify the entry.
            ListViewTokens.Items.Add(New ListViewItem({Elemento.Token, Elemento.Descripcion}))

        Next


    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Dim dResult As DialogResult

        dResult = zMsgBoxAS.MostrarMensaje("AL CERRAR EL AGENTE DE SINCRONIZACIÓN LAS COMUNICACIONES DEJARÁN DE FUNCIONAR. ¿SEGURO QUE DESEA CONTINUAR?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If dResult <> DialogResult.Yes Then Exit Sub

        Me.Close()
    End Sub

    Private Sub cmdOcultar_Click(sender As Object, e As EventArgs) Handles cmdOcultar.Click
        Me.Hide()
    End Sub

    Private Sub btnPuertoEscuchaIP_Click(sender As Object, e As EventArgs) Handles btnPuertoEscuchaIP.Click
        Dim dResult As DialogResult
        Dim NuevoValor As String = ""

        dResult = zMsgBoxAS.MostrarMensaje("CAMBIAR EL PUERTO DE COMUNICACIONES PUEDE HACER QUE LAS COMUNICACIONES YA ACTIVAS DEJEN DE FUNCIONAR. ¿SEGURO QUE DESEA CONTINUAR?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If dResult <> DialogResult.Yes Then Exit Sub

        NuevoValor = MiAplicacion.ServerTcpAgenteCentralPuerto.ToString()

        ' Editar pre-fills the current port, returns False on cancel and passes the edited text
        ' back through NuevoValor.
        If FormEditorPuerto.Editar(NuevoValor) = False Then
            Exit Sub
        End If

        If NuevoValor Is Nothing Then Exit Sub

        If NuevoValor.Trim() = "" Then Exit Sub

        Dim IP_EsInteger As Integer = 0
        ' Only values from 1 to 65534 are applied: "8080" sets IP_Configurada and restarts the
        ' listener, while "0", "70000" or "abc" leave the configuration unchanged, though the
        ' display is still refreshed.
        If Int32.TryParse(NuevoValor, IP_EsInteger) Then
            If IP_EsInteger > 0 AndAlso IP_EsInteger < 65535 Then
                MiAplicacion.Instancia.IP_Configurada = IP_EsInteger
                MiAplicacion.Instancia.InicializaServidorIP()
            End If
        End If

        ActualizaInformacionVisual()

    End Sub

    Private Sub CheckAutoArranqueWindows_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAutoArranqueWindows.CheckedChanged
        ' Ignores changes while the checkbox is disabled, which it is whenever auto-start is not
        ' modifiable.
        If CheckAutoArranqueWindows.Enabled = False Then Exit Sub

        MiAplicacion.Instancia.AutoArranqueActivo = CheckAutoArranqueWindows.Checked

    End Sub

    Private Sub cmdTest_Click(sender As Object, e As EventArgs) Handles cmdTest.Click
        Using F As New FormTest
            F.ShowDialog()
        End Using
    End Sub

    Private Sub cmdBorrarToken_Click(sender As Object, e As EventArgs) Handles cmdBorrarToken.Click
        If ListViewTokens.SelectedItems.Count = 0 Then Exit Sub

        Dim ItemBorrar As ListViewItem = ListViewTokens.SelectedItems(0)

        Dim token As String = ItemBorrar.Text

        If token Is Nothing Then Exit Sub
        If token = "" Then Exit Sub

        Dim dResult As DialogResult

        dResult = zMsgBoxAS.MostrarMensaje("¿SEGURO QUE DESEA BORRAR EL ELEMENTO SELECCIONADO?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If dResult <> DialogResult.Yes Then Exit Sub

        MiAplicacion.Instancia.ListaTokensAccesoBorrar(token)
        ActualizaInformacionVisual()

    End Sub

    Private Sub cmdEditar_Click(sender As Object, e As EventArgs) Handles cmdEditar.Click
        If ListViewTokens.SelectedItems.Count = 0 Then Exit Sub

        Dim ItemEditar As ListViewItem = ListViewTokens.SelectedItems(0)

        Dim token As String = ItemEditar.Text

        If token Is Nothing Then Exit Sub
        If token = "" Then Exit Sub

        ' The original token stays in token so the entry can still be found when the user renames
        ' it in the editor through token_final.
        Dim token_final As String = token
        Dim descripcion As String = MiAplicacion.Instancia.ListaTokensAccesoDescripcion(token)

        If FormEditorToken.Editar(token_final, descripcion) Then
            MiAplicacion.Instancia.ListaTokensAccesoEditar(token, token_final, descripcion)
        End If

        ActualizaInformacionVisual()

    End Sub

    Private Sub cmdNuevo_Click(sender As Object, e As EventArgs) Handles cmdNuevo.Click
        ' New tokens start as 10 random characters that the user may keep or change.
        Dim token_initialize As String = RandomString(10)
        Dim descripcion As String = "NUEVO TOKEN"

        If FormEditorToken.Editar(token_initialize, descripcion) Then
            MiAplicacion.Instancia.ListaTokensAccesoNuevo(token_initialize, descripcion)
        End If

        ActualizaInformacionVisual()

    End Sub

    ''' <summary>
    ''' Builds cnt characters from the 62-character alphabet; for each one it draws 4 bytes from a
    ''' cryptographic generator, reads them as a UInt32 and takes the remainder by 62, so a value of
    ''' 125 gives 125 mod 62 = 1, which is "B". A cnt of zero or less returns an empty string.
    ''' </summary>
    Private Function RandomString(cnt As Integer) As String

        Dim alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"
        Dim sb As Text.StringBuilder = New Text.StringBuilder()

        Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            Dim buffer(3) As Byte
            For i As Integer = 1 To cnt
                rng.GetBytes(buffer)
                Dim ch As Integer = CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt(alphabet.Length))
                sb.Append(alphabet.Substring(ch, 1))
            Next i
        End Using

        Return sb.ToString()

    End Function

    Protected Function OnAplicacionTestearConcurrencia() As Boolean

        Try
            ' OpenOrCreate creates the file on first run; FileShare.None makes any other open fail
            ' while this handle is held, and that failure becomes False.
            FcTS = New FileStream(My.Application.Info.DirectoryPath + "\" + "GalrilorASinc.ini", FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Protected Sub OnAplicacionTestearConcurrenciaLiberar()

        Try
            ' Called from Closed even when the lock was never taken; the null check makes that a
            ' no-op, and errors while disposing are swallowed so closing continues.
            If FcTS Is Nothing Then Exit Sub
            FcTS.Dispose()
            FcTS = Nothing
        Catch ex As Exception
        End Try


    End Sub


End Class
