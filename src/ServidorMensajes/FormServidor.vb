' A message server that lives mainly in the tray: one grid shows the connected terminals and
' another logs every message, and the operator can send text to the terminals selected in the
' first grid. Events from ClsServidor are passed to the UI thread with Invoke, through delegates
' built in OnLoad, and there they add or delete rows in the two shared DataTables.
' IniciarMensajeria and PararMensajeria start and stop listening, and they switch captions, icons
' and menu state between connected and disconnected. Closing the window only hides it, unless the
' exit menu or a non-user close has set mCierreHabilitado.
Imports Infragistics.Win.UltraWinGrid

Public Class FormServidor
    ''' <summary>
    ''' Shared, so every instance of the form writes through whichever tables OnLoad assigned last;
    ''' the event handlers and the send button reach the dataset through these.
    ''' </summary>
    Private Shared dtUsuarios As DsServidorMensajes.Usuarios_ConectadosDataTable
    Private Shared dtMensajes As DsServidorMensajes.MensajeDataTable
    ''' <summary>
    ''' Created once in OnLoad and reused; it appears only for messages that arrive while the main
    ''' window is hidden.
    ''' </summary>
    Private fNotificacion As FormNotificacion

#Region "Eventos a Delegados del servidor"

    Private WithEvents Servidor As ClsServidor

    ''' <summary>
    ''' The Integer result lets the new row id travel back to the server through the ByRef argument
    ''' of the NuevaConexion event.
    ''' </summary>
    Private Delegate Function ConexionNueva(ByVal strIdUsuario As String) As Integer
    Private Delegate Sub ConexionTerminada(ByVal idUsuario As Integer)
    Private Delegate Sub DatosRecibidos(ByVal idUsuario As Integer, ByVal mensaje As String)

#End Region

#Region "Eventos Form"

    Private DelegadoNuevaConexion As ConexionNueva
    Private DelegadoTerminarConexion As ConexionTerminada
    Private DelegadoDatosRecibidos As DatosRecibidos

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The delegates are built before Servidor is created further down, so no server event can
        ' reach a handler while its delegate is still Nothing.
        DelegadoTerminarConexion = New ConexionTerminada(AddressOf FuncDelegadoConexionTerminada)
        DelegadoNuevaConexion = New ConexionNueva(AddressOf FuncDelegadoConexionNueva)
        DelegadoDatosRecibidos = New DatosRecibidos(AddressOf FuncDelegadoDatosRecibidos)

        'Existe bug para no traducir en el onload si el formulario llega oculto.
        Me.TraducirFormulario()
        Me.Icon = My.Resources.iconosmconectado

        MyBase.OnLoad(e)

        ' Created before listening starts, because FuncDelegadoDatosRecibidos uses it as soon as
        ' data arrives.
        fNotificacion = New FormNotificacion()

        NotifyIconServidorMensajes.ShowBalloonTip(3000, Traducs.Traduc(14446), "...", ToolTipIcon.Info)

        Servidor = New ClsServidor

        ' Assigned before IniciarMensajeria, which already adds rows to dtMensajes.
        dtUsuarios = Me.DsServidorMensajes.Usuarios_Conectados
        dtMensajes = Me.DsServidorMensajes.Mensaje

        ' With the flag False, a user close only hides the window; see OnFormClosing.
        mCierreHabilitado = False
        IniciarMensajeria()

    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        ' Hides the window on its first show, so at startup the form is present only as the tray
        ' icon.
        Me.Visible = False
        MyBase.OnShown(e)
        Me.Opacity = 100
    End Sub

    Dim mCierreHabilitado As Boolean

    ''' <summary>
    ''' A close by the user only hides the window and keeps the server running. Only the exit menu
    ''' sets mCierreHabilitado, which lets that close go through. Other closes, such as logoff or
    ''' shutdown, close the server and go through.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If Not mCierreHabilitado AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        ElseIf Not mCierreHabilitado Then
            ' Events are switched off before Cerrar only while the server is connected; setting
            ' the flag afterwards stops a later FormClosing from calling Cerrar a second time.
            If Servidor.Conectado Then Servidor.DeshabilitarEventos()
            Servidor.Cerrar()
            mCierreHabilitado = True
        End If
        MyBase.OnFormClosing(e)
    End Sub
#End Region
#Region "Acciones de Clic Icono"
    Private Sub NotifyIconServidorMensajes_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIconServidorMensajes.MouseDoubleClick
        ' Only a left double-click toggles the window; other buttons are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left Then Me.Visible = Not Me.Visible
    End Sub
#End Region


#Region "Control Servidor"

    ''' <summary>
    ''' Used after the configuration dialog returns OK, so listening restarts with the saved
    ''' settings.
    ''' </summary>
    Private Sub ReiniciarMensajeria()
        PararMensajeria()
        IniciarMensajeria()
    End Sub

    Private Sub PararMensajeria()
        If Servidor.Conectado Then
            ' Short-circuit: the confirmation appears only when connections are active, and
            ' declining leaves the server and the display unchanged.
            If Not Servidor.HayConexionesActivas OrElse CapaUtil.zInterCU.MessageBoxQuestion(Traducs.Traduc(14466)) = DialogResult.Yes Then
                Servidor.Cerrar()
                dtMensajes.AddMensajeRow(Date.Now, "", Traducs.Traduc(14467), "")
                cambiarVisualizacionADesconectado()
            End If
        End If
    End Sub

    Private Sub cambiarVisualizacionADesconectado()
        ' Configurar is enabled again here because it is disabled while listening, so the
        ' configuration can change only when the server is stopped.
        ConectarToolStripMenuItem.Text = "Conectar"
        Me.MensajesGrid.Text = "Mensajes (DESCONECTADO)"
        Me.NotifyIconServidorMensajes.Icon = My.Resources.iconosmdesconectado
        Me.MensajesGrid.DisplayLayout.CaptionAppearance.BackColor = Color.Red

        Me.ConfigurarToolStripMenuItem.Enabled = True
    End Sub

    Private Sub IniciarMensajeria()
        Dim clsSM As ClsConfiguracionSM

        ' Nothing means no server configuration is saved; the code then reports the error and
        ' shows the disconnected state without trying to listen.
        clsSM = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Servidor)

        If (clsSM Is Nothing) Then
            NotifyIconServidorMensajes.ShowBalloonTip(3000, Traducs.Traduc(14468), Traducs.Traduc(14469), ToolTipIcon.Error)
            cambiarVisualizacionADesconectado()
            Exit Sub '//No conectar con ningún servidor, ya que no existe ningún servidor
        End If

        Try
            ' A SocketException from here goes to the Catch below; mIdLocal is set only when
            ' Escuchar has not thrown.
            Servidor.Escuchar(clsSM.IpEP)
            mIdLocal = clsSM.IdLocal
            ' Conectado is tested because Escuchar can return without throwing and still leave the
            ' server disconnected; that case shows the disconnected display.
            If Servidor.Conectado Then
                NotifyIconServidorMensajes.ShowBalloonTip(3000, Traducs.Traduc(14471), "...", ToolTipIcon.Info)
                dtMensajes.AddMensajeRow(Date.Now, "", Traducs.Traduc(14470), "")
                ConectarToolStripMenuItem.Text = Traducs.Traduc(14444)
                Me.MensajesGrid.Text = Traducs.Traduc(11583)
                Me.MensajesGrid.DisplayLayout.CaptionAppearance.BackColor = Color.FromArgb(21, 27, 85)
                Me.NotifyIconServidorMensajes.Icon = My.Resources.iconosmconectado
                Me.ConfigurarToolStripMenuItem.Enabled = False
            Else
                cambiarVisualizacionADesconectado()
            End If
        Catch ex As Net.Sockets.SocketException
            NotifyIconServidorMensajes.ShowBalloonTip(3000, Traducs.Traduc(14468), Traducs.Traduc(14472), ToolTipIcon.Error)
            ' Cerrar releases whatever Escuchar opened before the display switches to
            ' disconnected.
            Servidor.Cerrar()
            cambiarVisualizacionADesconectado()
        End Try

    End Sub

#End Region

#Region "Menu Contextual"

    Private Sub TituloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TituloToolStripMenuItem.Click
        Me.Visible = True
    End Sub

    Private Sub ConfigurarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarToolStripMenuItem.Click
        ' The window is hidden while the modal configuration dialog is open, and messaging
        ' restarts only when that dialog returns OK.
        Me.Hide()

        Dim frm As New FormConfiguracionServidor

        If (frm.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            ReiniciarMensajeria()
        End If

    End Sub

    Private Sub ConectarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConectarToolStripMenuItem.Click
        If Servidor.Conectado Then
            Me.Hide()
            PararMensajeria()

        Else
            IniciarMensajeria()
        End If
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click, SalirToolStripMenuItem1.Click
        If Servidor.Conectado Then
            ' Same rule as in PararMensajeria, but declining here cancels the exit entirely.
            If Not Servidor.HayConexionesActivas OrElse CapaUtil.zInterCU.MessageBoxQuestion("¿ DESEA SALIR Y PERDER LAS CONEXIONES EXISTENTES ?") = DialogResult.Yes Then
                Servidor.DeshabilitarEventos()
            Else
                Exit Sub
            End If
        End If
        ' Cerrar runs even when the server was not connected.
        Servidor.Cerrar()
        ' The flag must be set before Close so that OnFormClosing lets the close through instead
        ' of hiding.
        mCierreHabilitado = True
        Me.Close()

    End Sub

#End Region

#Region "Delegados Servidor"

    ''' <summary>
    ''' Runs on the UI thread through Invoke. The id must belong to a row still in dtUsuarios,
    ''' because FindByid returns Nothing otherwise. The name is logged before Delete, since Delete
    ''' marks the row deleted.
    ''' </summary>
    Private Sub FuncDelegadoConexionTerminada(ByVal idUsuario As Integer)
        Usuarios_ConectadosGrid.SuspendLayout()


        Dim cUsuario As DsServidorMensajes.Usuarios_ConectadosRow = dtUsuarios.FindByid(idUsuario)
        dtMensajes.AddMensajeRow(Date.Now, "", String.Format(Traducs.Traduc(14473), cUsuario.Nombre), "")
        cUsuario.Delete()

        Usuarios_ConectadosGrid.ResumeLayout()

    End Sub

    Private Function FuncDelegadoConexionNueva(ByVal strIDTerminal As String) As Integer
        Usuarios_ConectadosGrid.SuspendLayout()

        ' The id the table assigns to the new row is returned to the server, and later events pass
        ' it back as idUsuario for FindByid.
        Dim idConexion = dtUsuarios.AddUsuarios_ConectadosRow(strIDTerminal).id
        dtMensajes.AddMensajeRow(Date.Now, "", String.Format(Traducs.Traduc(14474), strIDTerminal), "")

        Usuarios_ConectadosGrid.ResumeLayout()
        Return idConexion
    End Function

    Private Sub FuncDelegadoDatosRecibidos(ByVal IDTerminal As Integer, ByVal mensaje As String)
        Usuarios_ConectadosGrid.SuspendLayout()

        Dim cUsuario As DsServidorMensajes.Usuarios_ConectadosRow = dtUsuarios.FindByid(IDTerminal)
        ' For incoming messages the sender column holds the terminal's name and the destination
        ' column holds mIdLocal, the reverse of what ButtonEnviar_Click logs.
        dtMensajes.AddMensajeRow(Date.Now, cUsuario.Nombre, mensaje, mIdLocal)

        ' The popup is used only while the main window is hidden: if it is already open it just
        ' takes focus, otherwise it opens with this form as owner.
        If Not Me.Visible Then
            fNotificacion.establecerMensaje(cUsuario.Nombre & ": " & mensaje)
            If fNotificacion.Visible Then
                fNotificacion.Select()
            Else
                fNotificacion.Show(Me)
            End If


        End If

        Usuarios_ConectadosGrid.ResumeLayout()

    End Sub

    Private mIdLocal As String
#End Region

#Region "Delegados eventos Servidor"

    Private Sub Servidor_ConexionTerminada(ByVal IDTerminal As Integer) Handles Servidor.ConexionTerminada
        ' Invoke needs a window handle, so events that arrive before the handle exists are
        ' dropped.
        If Me.IsHandleCreated Then
            Invoke(DelegadoTerminarConexion, IDTerminal)
        End If

    End Sub

    Private Sub Servidor_NuevaConexion(ByVal strIDTerminal As String, ByRef IdNuevaConexion As Integer) Handles Servidor.NuevaConexion
        If Me.IsHandleCreated Then
            ' If the handle does not exist yet, IdNuevaConexion keeps whatever value the caller
            ' passed in. Invoke's Object result is converted to Integer implicitly.
            IdNuevaConexion = Invoke(DelegadoNuevaConexion, strIDTerminal)
        End If

    End Sub

    Private Sub Servidor_DatosRecibidos(ByVal IDTerminal As Integer, ByVal mensaje As String) Handles Servidor.DatosRecibidos
        If Me.IsHandleCreated Then
            Invoke(DelegadoDatosRecibidos, IDTerminal, mensaje)
        End If
    End Sub

#End Region

#Region "Control Mensajes conexiones"

    Private Sub ButtonEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnviar.Click

        ' An empty text box does nothing, and a message with no selected rows is refused with a
        ' notice.
        If (TextBoxMensaje.Text <> "") Then
            If Usuarios_ConectadosGrid.Selected.Rows.Count < 1 Then
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traduc(14475))
                Exit Sub
            End If

            Dim listaDestino As New List(Of String)

            ' Each selected terminal is sent the message separately, and only those for which
            ' EnviarDatos returns True are added to the destination list. For example, with T1 and
            ' T2 selected and only T1 succeeding, the log shows "T1". When every send fails, a row
            ' with an empty destination is still logged.
            For Each gridRow As UltraGridRow In Usuarios_ConectadosGrid.Selected.Rows

                If Servidor.EnviarDatos(gridRow.Cells.Item("id").Value, TextBoxMensaje.Text) Then
                    listaDestino.Add(gridRow.Cells.Item("Nombre").Value)
                End If
            Next
            dtMensajes.AddMensajeRow(Date.Now, mIdLocal, TextBoxMensaje.Text, String.Join(", ", listaDestino.ToArray()))
            TextBoxMensaje.Text = ""
        End If

    End Sub

    Private Sub ButtonSeleccionarTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSeleccionarTodos.Click
        ' Selects every row in the grid.
        Usuarios_ConectadosGrid.Selected.Rows.AddRange(Usuarios_ConectadosGrid.Rows.All)
    End Sub

    Private Sub ButtonDesmarcarSeleccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDesmarcarSeleccion.Click
        Usuarios_ConectadosGrid.Selected.Rows.Clear()
    End Sub

    Private Sub Usuarios_ConectadosGrid_AfterCellActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Usuarios_ConectadosGrid.AfterCellActivate
        ' Active cells and rows are cleared as soon as they appear, so selection is controlled
        ' only by the MouseDown handler below.
        Usuarios_ConectadosGrid.ActiveCell = Nothing
    End Sub

    Private Sub Usuarios_ConectadosGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Usuarios_ConectadosGrid.AfterRowActivate
        Usuarios_ConectadosGrid.ActiveRow = Nothing
    End Sub

    Private Sub Usuarios_ConectadosGrid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Usuarios_ConectadosGrid.MouseDown
        Dim gridRow As UltraGridRow
        ' Hit-tests the point under the mouse; GetContext gives the row there, or Nothing over
        ' headers or empty space.
        gridRow = CType(Usuarios_ConectadosGrid.DisplayLayout.UIElement.ElementFromPoint(e.Location, Infragistics.Win.UIElementInputType.MouseOrTouch).GetContext(GetType(UltraGridRow)), UltraGridRow)
        If Not gridRow Is Nothing Then
            ' Each click flips that row's selection, so several rows can be picked without
            ' modifier keys.
            gridRow.Selected = Not gridRow.Selected
        End If
    End Sub

#End Region


#Region "Opciones"

    Private Sub ButtonOcultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOcultar.Click
        Me.Hide()
    End Sub
    Private Sub ButtonOpciones_Click(sender As Object, e As EventArgs) Handles ButtonOpciones.Click
        ' Clicking the button opens the menu or, if it is already open, closes it.
        If ButtonOpciones.ContextMenuStrip.Visible Then
            ButtonOpciones.ContextMenuStrip.Hide()
        Else
            Me.Select(False, False)
            ' AcceptChanges removes the rows marked deleted, so Count counts only real messages
            ' and saving is enabled only when at least one exists.
            Me.DsServidorMensajes.Mensaje.AcceptChanges()
            Me.GuardarConversacionToolStripMenuItem.Enabled = Me.DsServidorMensajes.Mensaje.Count > 0
            ButtonOpciones.ContextMenuStrip.Show(ButtonOpciones, New Point(0, 0), ToolStripDropDownDirection.Default)
        End If
    End Sub
    Private Sub GuardarConversacionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarConversacionToolStripMenuItem.Click
        ' Accepting the changes across the whole dataset also removes the user rows that
        ' FuncDelegadoConexionTerminada marked deleted.
        Me.DsServidorMensajes.AcceptChanges()
        Dim nombreConversacion As String = ""
        Dim cancelado As Boolean = False

        Using f As New CapaUtil.FormTecladoTactil
            Dim continuar As Boolean = True
            ' The name is asked for again until it passes the pattern, and cancelling leaves
            ' without saving. The pattern checks only the first character: "a/b" passes and "/ab"
            ' does not.
            Do
                f.Seleccionar(nombreConversacion, cancelado, Traducs.Traduc(14433))
                If cancelado Then
                    CapaUtil.zInterCU.MessageBoxOk(Traducs.Traduc(14434))
                    Exit Sub
                End If
                continuar = System.Text.RegularExpressions.Regex.IsMatch(nombreConversacion, "^[a-zA-Z0-9 ]")
                If Not continuar Then
                    CapaUtil.zInterCU.MessageBoxOk(Traducs.Traduc(14435))
                End If
            Loop Until continuar

        End Using

        Dim clsConversacion As New ClsConvesaciones
        clsConversacion.Guardar(Me.DsServidorMensajes.Mensaje, nombreConversacion)
    End Sub
    Private Sub BorrarConversacionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarConversacionToolStripMenuItem.Click
        ' The log is cleared only after the user answers Yes.
        If CapaUtil.zInterCU.MessageBoxQuestion(Traducs.Traduc(14436)) = System.Windows.Forms.DialogResult.Yes Then Me.DsServidorMensajes.Mensaje.Clear()
    End Sub

    Private Sub CargarConversacionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargarConversacionToolStripMenuItem.Click
        Using fc As New FormConversaciones
            fc.ShowDialog()
        End Using

    End Sub

    Private Sub MensajesGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles MensajesGrid.InitializeRow
        ' Each new or changed row is sized to fit its text and then made active, and the view
        ' scrolls to the last row so the newest message stays in sight; any exception from those
        ' steps is ignored.
        e.Row.PerformAutoSize()
        Try
            e.Row.Activated = True
            MensajesGrid.ActiveRowScrollRegion.Scroll(RowScrollAction.LastRow)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Traducir Formulario"

    ''' <summary>
    ''' Called from OnLoad before MyBase.OnLoad. The texts for ConectarToolStripMenuItem and
    ''' MensajesGrid set here are later replaced whenever messaging starts or stops.
    ''' </summary>
    Protected Sub TraducirFormulario()
        Me.NotifyIconServidorMensajes.Text = Traducs.Traduc(2217)
        Me.Text = Traducs.Traduc(2217)
        Me.MensajesGrid.Text = Traducs.Traduc(2229)
        Me.Usuarios_ConectadosGrid.DisplayLayout.Bands(0).Columns.Item("Nombre").Header.Caption = Traducs.Traduc(14443)
        Me.ButtonEnviar.Text = Traducs.Traduc(2160)
        Me.ButtonOcultar.Text = Traducs.Traduc(8214)
        Me.ButtonOpciones.Text = Traducs.PrimeraEnMayusculas(Traducs.Traduc(677))
        Me.ButtonSeleccionarTodos.Text = Traducs.PrimeraEnMayusculas(Traducs.Traduc(2298))
        Me.ButtonDesmarcarSeleccion.Text = Traducs.Traduc(14445)
        Me.TituloToolStripMenuItem.Text = Traducs.Traduc(2217)
        Me.ConfigurarToolStripMenuItem.Text = Traducs.Traduc(12387)
        Me.SalirToolStripMenuItem.Text = Traducs.Traduc(608)
        Me.ConectarToolStripMenuItem.Text = Traducs.Traduc(14444)
        Me.ConversacionToolStripMenuItem.Text = Traducs.Traduc(14430)
        Me.SalirToolStripMenuItem1.Text = Traducs.Traduc(608)
        Me.CargarConversacionToolStripMenuItem.Text = Traducs.Traduc(7255)
        Me.GuardarConversacionToolStripMenuItem.Text = Traducs.Traduc(2484).ToUpper
        Me.BorrarConversacionToolStripMenuItem.Text = Traducs.Traduc(876)
    End Sub

#End Region

End Class
