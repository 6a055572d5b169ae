' Runs a chat client window that shows a shared message table in a grid and sends typed text
' through a client connection that is opened on demand. The constructor binds the caller's data
' set, and OnLoad creates the delegate that InitializeRow later uses to size and activate new rows
' on the UI thread. Every row added here is wrapped in SyncLock on the same table object. A
' context menu saves the table under a validated name, clears it, or opens a list of
' conversations.
Imports CapaUtil
Imports System.Net.Sockets
Imports Traducs.Traducs

Public Class FormCliente

    ''' <summary>
    ''' Supplied by the caller; Conectado is checked before each send, and Conectar is called only
    ''' when it is false.
    ''' </summary>
    Dim Cliente As ClsClienteMensajes
    ''' <summary>
    ''' The Mensaje table of the data set passed to the constructor; it is also the object locked
    ''' around each row addition.
    ''' </summary>
    Dim dtMensajes As DsServidorMensajes.MensajeDataTable
    ''' <summary>
    ''' Written as the second field of every row for a message typed in this form.
    ''' </summary>
    Dim mIdLocal As String

    Private Delegate Sub DatosRecibidos(ByVal r As Infragistics.Win.UltraWinGrid.UltraGridRow)
    Dim DelegadoDatosRecibidos As DatosRecibidos

    ''' <summary>
    ''' Replaces the designer's data set with the caller's and rebinds the binding source, so the
    ''' grid shows the caller's table; dtMensajes is read only after that assignment so both refer
    ''' to the same table.
    ''' </summary>
    Public Sub New(Cli As ClsClienteMensajes, ds As DsServidorMensajes, idLocal As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Cliente = Cli
        DsServidorMensajes = ds
        MensajeBindingSource.DataSource = ds

        dtMensajes = DsServidorMensajes.Mensaje
        mIdLocal = idLocal

    End Sub

    ''' <summary>
    ''' Texts and icon are set before the base call, so Load handlers already see them translated.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)

        TraducirFormulario()
        Me.Icon = Global.ServidorMensajes.My.Resources.Resources.iconosmconectado

        DelegadoDatosRecibidos = AddressOf FuncDelegadoDatosRecibidos

        MyBase.OnLoad(e)

    End Sub
    Private Sub cambiarVisualizacionADesconectado()
        MensajesGrid.Text = Traduc(14437) 'Desconectado
        MensajesGrid.DisplayLayout.CaptionAppearance.BackColor = Color.Red
    End Sub
    ''' <summary>
    ''' Does nothing when already connected. On success it recolours the caption, logs a row with
    ''' empty second and fourth fields, and scrolls to the end. A SocketException closes the
    ''' connection and shows the disconnected state; other exceptions reach the caller.
    ''' </summary>
    Private Sub IniciarMensajeria()

        If Not Cliente.Conectado Then
            Try
                Cliente.Conectar()
                If Cliente.Conectado Then

                    MensajesGrid.Text = Traduc(11583) 'Conectado
                    MensajesGrid.DisplayLayout.CaptionAppearance.BackColor = Color.FromArgb(255, 21, 27, 85)

                    SyncLock dtMensajes
                        dtMensajes.AddMensajeRow(Date.Now, "", Traduc(14431), "")  'Se estableció la conexión
                    End SyncLock

                    Me.MensajesGrid.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.LastRowInGrid)
                Else
                    cambiarVisualizacionADesconectado()
                End If
            Catch ex As SocketException
                Cliente.cerrarConexion()
                cambiarVisualizacionADesconectado()
            End Try
        End If
    End Sub
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        TextBoxMensaje.Focus()
    End Sub
    ''' <summary>
    ''' Any exception thrown while focusing is swallowed, so activation never fails.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        MyBase.OnActivated(e)
        Try
            TextBoxMensaje.Focus()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Empty text is ignored. One connection attempt is made if needed; after a send the row is
    ''' logged with "Admin" as its fourth field and the box is cleared, but if still disconnected an
    ''' error is shown and the text is kept.
    ''' </summary>
    Private Sub ButtonEnviar_Click(sender As Object, e As EventArgs) Handles ButtonEnviar.Click

        If TextBoxMensaje.Text <> "" Then


            If Not Cliente.Conectado Then
                IniciarMensajeria()
            End If

            If Cliente.Conectado Then
                Cliente.EnviarMensaje(TextBoxMensaje.Text)
                SyncLock dtMensajes
                    dtMensajes.AddMensajeRow(Date.Now, mIdLocal, TextBoxMensaje.Text, "Admin")
                End SyncLock
                Me.MensajesGrid.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.LastRowInGrid)
                TextBoxMensaje.Text = ""
                TextBoxMensaje.Focus()

            Else
                zInterCU.MessageBoxOk(Traduc(14432), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Normal, 0, False)    'El mensaje no pudo ser enviado porque no existe conexión con el servidor.
            End If
        End If
    End Sub

    Private Sub ButtonOcultar_Click(sender As Object, e As EventArgs) Handles ButtonOcultar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles the menu. Before showing it, pending changes are accepted and Save is enabled only
    ''' when the table has rows, so with zero rows it stays disabled.
    ''' </summary>
    Private Sub ButtonOpciones_Click(sender As Object, e As EventArgs) Handles ButtonConversacion.Click
        If ButtonConversacion.ContextMenuStrip.Visible Then
            ButtonConversacion.ContextMenuStrip.Hide()
        Else
            Me.Select(False, False)
            DsServidorMensajes.Mensaje.AcceptChanges()
            GuardarConversacionToolStripMenuItem.Enabled = (DsServidorMensajes.Mensaje.Count > 0)
            ButtonConversacion.ContextMenuStrip.Show(ButtonConversacion, New Point(0, 0), ToolStripDropDownDirection.AboveRight)
        End If


    End Sub
    ''' <summary>
    ''' Prompts repeatedly until the name is letters, digits or spaces, then saves the table under
    ''' it. For example, "Turno 2" passes and "turno-2" prompts again; an empty name fails because
    ''' the pattern needs at least one character, and accented letters such as ñ are rejected.
    ''' Cancelling shows a message and returns without saving.
    ''' </summary>
    Private Sub GuardarConversacionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuardarConversacionToolStripMenuItem.Click
        DsServidorMensajes.AcceptChanges()
        Dim val As String = ""
        Using kt As New FormTecladoTactil
            Dim cancel As Boolean
            Do
                kt.Seleccionar(val, cancel, Traduc(14433))  'Introduzca un nombre para esta conversación...
                If cancel Then
                    zInterCU.MessageBoxOk(Traduc(14434))    'No puede dejar el nombre de la conversación vacío.
                    Return
                Else
                    If Not System.Text.RegularExpressions.Regex.IsMatch(val, "^[a-zA-Z0-9 ]+$") Then
                        zInterCU.MessageBoxOk(Traduc(14435))  'El nombre de la conversacion solo puede contener letras, numeros o espacios en blanco.
                    End If
                End If
            Loop While Not System.Text.RegularExpressions.Regex.IsMatch(val, "^[a-zA-Z0-9 ]+$")
        End Using
        Dim cm As New ClsConvesaciones
        cm.Guardar(DsServidorMensajes.Mensaje, val)
    End Sub

    Private Sub BorrarConversacionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BorrarConversacionToolStripMenuItem.Click
        ' The second button is the default, so pressing Enter does not clear the history.
        If zInterCU.MessageBoxQuestion(Traduc(14436), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Normal, 0, False) = DialogResult.Yes Then   'Se va a borrar el historial de la conversación, ¿está seguro?
            DsServidorMensajes.Mensaje.Clear()
        End If
    End Sub

    Private Sub CargarConversacionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CargarConversacionToolStripMenuItem.Click
        ' Modal; Using disposes the dialog once it closes.
        Using fc As New FormConversaciones
            fc.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Runs on the UI thread via Invoke: fits the row height to its content and makes it the grid's
    ''' active row.
    ''' </summary>
    Private Sub FuncDelegadoDatosRecibidos(ByVal r As Infragistics.Win.UltraWinGrid.UltraGridRow)

        r.PerformAutoSize()
        r.Activated = True

    End Sub

    Private Sub MensajesGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles MensajesGrid.InitializeRow
        If Not e.ReInitialize AndAlso Me.IsHandleCreated Then
            ' Invoke needs a created handle, so rows added before then are skipped. Invoke holds
            ' the caller until the row has been sized and activated on the UI thread.
            ' Re-initialized rows are left alone, so each row is handled once.
            Me.Invoke(DelegadoDatosRecibidos, {e.Row})
        End If

    End Sub
    ''' <summary>
    ''' Sets every visible text from Traduc; only the Save item is upper-cased.
    ''' </summary>
    Protected Sub TraducirFormulario()

        Text = Traduc(14429) 'Cliente de Mensajería
        MensajesGrid.Text = Traduc(2229)  'Mensajes
        ButtonEnviar.Text = Traduc(2160) 'Enviar
        ButtonConversacion.Text = Traduc(14430) 'Conversacion
        ButtonOcultar.Text = Traduc(8214) 'Ocultar
        ConversacionToolStripMenuItem.Text = Traduc(14430) 'Conversacion
        BorrarConversacionToolStripMenuItem.Text = Traduc(876) 'Borrar
        GuardarConversacionToolStripMenuItem.Text = Traduc(2484).ToUpper    'Guardar
        CargarConversacionToolStripMenuItem.Text = Traduc(7255)  'Ver

    End Sub
End Class
