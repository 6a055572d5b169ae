' Shows a modal dialog that stands in for MessageBox.Show. MostrarMensaje builds the dialog and
' maps the MessageBoxButtons choice onto up to three buttons with Spanish captions. Each button
' carries its DialogResult in Tag, and the chosen result is returned. AsignarEstilo runs before
' the dialog is shown: it sizes the form to the text and, when a lock time is set, disables the
' buttons, which the Shown handler re-enables after sleeping that long. A click or a recognised
' key sets Resultado and hides the form, which ends ShowDialog.
Imports CapaRecursos

Public Class zMsgBoxAS
    Inherits FormBaseVisualConPieAS

    ''' <summary>
    ''' This stays DialogResult.None (0) unless a button click or key sets it, and MostrarMensaje
    ''' returns it as it stands.
    ''' </summary>
    Public Resultado As Windows.Forms.DialogResult
    Public BotonDefecto As System.Windows.Forms.MessageBoxDefaultButton

    ''' <summary>
    ''' A MilisegundosBloqueo above 0 keeps the buttons disabled for that long after showing.
    ''' BloquearTeclado makes KeyDown swallow every key.
    ''' </summary>
    Public Class EstiloMsgBox
        Public MilisegundosBloqueo As Integer
        Public BloquearTeclado As Boolean
        Public Sub New(Optional EstilInic As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False)
            MilisegundosBloqueo = msBloqueo
            Me.BloquearTeclado = BloqueoTeclado
        End Sub
    End Class
    Public Enum EstiloBasico
        Pequenyo = 0
        Medio = 1
        Grande = 2
    End Enum

    Public Estilo As EstiloMsgBox
    Public SonidoSistema As Media.SystemSound = System.Media.SystemSounds.Exclamation
    ''' <summary>
    ''' Collects each visible button with its uppercased first letter, and is used for initial focus
    ''' and key handling.
    ''' </summary>
    Private FocoBotonera As zClsFocoBotonera = New zClsFocoBotonera(Color.FromArgb(255, 231, 181), 2)

    Public Sub New()
        InitializeComponent()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.Opaque, True)
    End Sub
    Public Shared Function MostrarMensaje(Text As String, Caption As String,
                Buttons As MessageBoxButtons, icon As MessageBoxIcon,
                Optional defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1,
                Optional Estilo As EstiloMsgBox = Nothing) As DialogResult

        Dim AbortarEng = "Abortar" 'nBoton=1
        Dim ReintentarEng = "Reintentar" 'nBoton=2
        Dim IgnorarEng = "Ignorar" 'nBoton=3
        Dim AceptarEng = "Aceptar" 'nBoton=1
        Dim CancelEng = "Cancelar" 'nBoton=2
        Dim SiEng = "SÍ" 'nBoton=1
        Dim NoEng = "NO" 'nBoton=2

        Using FormAviso As New zMsgBoxAS
            ' This is a shared (static) property, so turning off the cross-thread check affects
            ' every form in the process, not only this dialog.
            Form.CheckForIllegalCrossThreadCalls = False
            ' With no style given, the default is: no lock and keyboard allowed.
            If Estilo Is Nothing Then Estilo = New EstiloMsgBox(EstiloBasico.Medio, 0, False)
            ' AsignarEstilo runs before AsignarBoton, which makes buttons visible but never
            ' touches Enabled, so a lock set here still holds when the buttons appear.
            FormAviso.AsignarEstilo(Estilo, Text)
            FormAviso.AsignarIcono(icon)
            FormAviso.Text = Caption
            FormAviso.lblAviso.Text = Text
            ' All three buttons start hidden and only the chosen layout's ones are shown; for
            ' example, OKCancel shows Boton1 and Boton2.
            FormAviso.Boton1.Visible = False
            FormAviso.Boton2.Visible = False
            FormAviso.Boton3.Visible = False
            Select Case Buttons
                Case MessageBoxButtons.AbortRetryIgnore
                    FormAviso.AsignarBoton(1, AbortarEng, Windows.Forms.DialogResult.Abort)
                    FormAviso.AsignarBoton(2, ReintentarEng, Windows.Forms.DialogResult.Retry)
                    FormAviso.AsignarBoton(3, IgnorarEng, Windows.Forms.DialogResult.Ignore)
                Case MessageBoxButtons.OK
                    FormAviso.AsignarBoton(1, AceptarEng, Windows.Forms.DialogResult.OK, BotonNaranja.IconoBoton.TickWhite)
                Case MessageBoxButtons.OKCancel
                    FormAviso.AsignarBoton(1, AceptarEng, Windows.Forms.DialogResult.OK, BotonNaranja.IconoBoton.TickWhite)
                    FormAviso.AsignarBoton(2, CancelEng, Windows.Forms.DialogResult.Cancel, BotonNaranja.IconoBoton.CancelRedSmall)
                Case MessageBoxButtons.RetryCancel
                    FormAviso.AsignarBoton(1, ReintentarEng, Windows.Forms.DialogResult.Retry)
                    FormAviso.AsignarBoton(2, CancelEng, Windows.Forms.DialogResult.Cancel)
                Case MessageBoxButtons.YesNo
                    FormAviso.AsignarBoton(1, SiEng, Windows.Forms.DialogResult.Yes, BotonNaranja.IconoBoton.TickWhite)
                    FormAviso.AsignarBoton(2, NoEng, Windows.Forms.DialogResult.No, BotonNaranja.IconoBoton.CancelRedSmall)
                Case MessageBoxButtons.YesNoCancel
                    FormAviso.AsignarBoton(1, SiEng, Windows.Forms.DialogResult.Yes)
                    FormAviso.AsignarBoton(2, NoEng, Windows.Forms.DialogResult.No)
                    FormAviso.AsignarBoton(3, CancelEng, Windows.Forms.DialogResult.Cancel)
            End Select
            ' This is applied only in the Shown handler, after any lock ends.
            FormAviso.BotonDefecto = defaultButton

            ' The sound was picked by AsignarIcono above; for example, Question plays Beep.
            My.Computer.Audio.PlaySystemSound(FormAviso.SonidoSistema)
            FormAviso.Icon = My.Resources.bdpappnew
            FormAviso.ShowDialog()
            ' This is read after ShowDialog returns, once a click or key has hidden the form; the
            ' Using block then disposes the form.
            Return FormAviso.Resultado
        End Using
    End Function

    ''' <summary>
    ''' Error and Hand share Stop's enum value and Warning shares Exclamation's, so they land in
    ''' those cases. Stop and Exclamation show the same image but play different sounds, and None
    ''' falls to Case Else.
    ''' </summary>
    Public Sub AsignarIcono(icon As MessageBoxIcon)
        Select Case icon
            Case MessageBoxIcon.Stop
                Me.Icono.Image = My.Resources.msgbox_stop
                SonidoSistema = System.Media.SystemSounds.Hand
            Case MessageBoxIcon.Exclamation
                Me.Icono.Image = My.Resources.msgbox_stop
                SonidoSistema = System.Media.SystemSounds.Exclamation
            Case MessageBoxIcon.Question
                Me.Icono.Image = My.Resources.msgbox_interrogante
                SonidoSistema = System.Media.SystemSounds.Beep
            Case MessageBoxIcon.Information
                Me.Icono.Image = My.Resources.msgbox_info
                SonidoSistema = System.Media.SystemSounds.Beep
            Case Else
                Me.Icono.Image = My.Resources.msgbox_info
                SonidoSistema = System.Media.SystemSounds.Beep
        End Select
    End Sub

    Public Sub AsignarEstilo(Est As EstiloMsgBox, TextoAviso As String)
        Estilo = Est
        If Estilo.MilisegundosBloqueo > 0 Then
            Boton1.Enabled = False : Boton2.Enabled = False : Boton3.Enabled = False
        End If
        ' The text is measured with a temporary auto-size label that has lblAviso's font and is
        ' bounded from lblAviso's size up to 800x600. For example, a 300x60 label that measures
        ' 420x90 grows the form by 120 by 30. Because the minimum is lblAviso's own size, the
        ' difference is never negative.
        Dim LblAux = New Label
        Controls.Add(LblAux)
        With LblAux
            .Font = lblAviso.Font
            .BorderStyle = lblAviso.BorderStyle
            .ForeColor = Color.Transparent
            .MaximumSize = New Size(800, 600)
            .MinimumSize = New Size(lblAviso.Width, lblAviso.Height)
            .Text = TextoAviso
            .AutoSize = True
        End With
        Dim Diferencia = Size.Subtract(LblAux.Size, Me.lblAviso.Size)
        Controls.Remove(LblAux)
        Me.Width += Diferencia.Width
        Me.Height += Diferencia.Height
        ' "/" yields a Double that VB rounds on assignment; for example, (501 - 300) / 2 = 100.5
        ' becomes 100.
        lblAviso.Left = (PanelPpal.Width - lblAviso.Width) / 2
        Icono.Left = (PanelPpal.Width - Icono.Width) / 2
    End Sub

    Public Sub AsignarBoton(nBoton As Integer, Texto As String, R As Windows.Forms.DialogResult)
        Me.AsignarBoton(nBoton, Texto, R, BotonNaranja.IconoBoton.SinIcono)
    End Sub
    ''' <summary>
    ''' Any nBoton outside 1 to 3 reuses Boton3. The shortcut letter is the caption's first
    ''' character, so "Reintentar" registers "R", and an empty Texto makes Substring throw.
    ''' </summary>
    Public Sub AsignarBoton(nBoton As Integer, Texto As String, R As Windows.Forms.DialogResult, icono As BotonNaranja.IconoBoton)
        Dim Bot As BotonNaranja
        Select Case nBoton
            Case 1
                Bot = Boton1
            Case 2
                Bot = Boton2
            Case 3
                Bot = Boton3
            Case Else
                Bot = Boton3
        End Select
        With Bot
            .Visible = True
            .Text = Texto
            ' Boton_Click and this form read the DialogResult back from Tag.
            .Tag = R
            .Icono = icono
            FocoBotonera.AddBoton(Bot, Texto.Substring(0, 1).ToUpper)
        End With
    End Sub
    Private Sub Boton_Click(sender As Object, e As EventArgs) Handles Boton3.Click, Boton2.Click, Boton1.Click
        Dim MiBoton As BotonNaranja = sender
        ' Clicks on hidden buttons, or during the lock, are ignored.
        If MiBoton.Visible AndAlso MiBoton.Enabled Then
            Resultado = MiBoton.Tag
            ' Setting DialogResult on a modal form ends ShowDialog; Hide also dismisses it.
            Me.DialogResult = Resultado
            Me.Hide()
        End If
    End Sub

    Private Sub zMsgBox_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' DoEvents lets the form paint before Sleep blocks the UI thread, which stays frozen for
        ' the whole lock time.
        Application.DoEvents()
        If Estilo.MilisegundosBloqueo > 0 Then
            Threading.Thread.Sleep(Estilo.MilisegundosBloqueo)
            ' Input queued during the lock is drained while the buttons are still disabled.
            Application.DoEvents()
            Boton1.Enabled = True : Boton2.Enabled = True : Boton3.Enabled = True
        End If
        Select Case BotonDefecto
            Case MessageBoxDefaultButton.Button1
                FocoBotonera.EnfocaBoton(Boton1)
            Case MessageBoxDefaultButton.Button2
                FocoBotonera.EnfocaBoton(Boton2)
            Case MessageBoxDefaultButton.Button3
                FocoBotonera.EnfocaBoton(Boton3)
            Case Else
                FocoBotonera.EnfocaBoton(Boton1)
        End Select
        Application.DoEvents()
    End Sub

    Private Sub zFormAviso_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Dim Enter As Boolean
        ' A disabled Boton1 is used as the sign that the lock is still running. The second branch
        ' swallows Alt+F4, so the keyboard cannot close the dialog through that key.
        If Estilo.BloquearTeclado OrElse Not Boton1.Enabled Then
            e.Handled = True
        ElseIf e.KeyCode = Keys.F4 AndAlso e.Alt = True Then
            e.Handled = True
        Else
            ' ProcesaTecla returns the DialogResult bound to the key, or Nothing, and Enter is
            ' read afterwards as a second output.
            Dim Res = FocoBotonera.ProcesaTecla(e.KeyCode, Enter)
            If Res IsNot Nothing Then
                Resultado = Res
                Me.DialogResult = Resultado
                Me.Hide()
            End If
            If Enter Then
                e.Handled = True
                ' Enter closes the dialog even when Res is Nothing, and Resultado then keeps its
                ' earlier value.
                Me.Close()
            Else
            End If
        End If
    End Sub
    ''' <summary>
    ''' When the handle is created on a non-primary monitor, the form is re-centred using the
    ''' primary working area's size. For example, 1920x1040 with a 400x200 form gives (760, 420).
    ''' Any failure leaves the position unchanged.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As System.EventArgs)
        MyBase.OnHandleCreated(e)
        Try
            Dim CurrentScreen = Screen.FromHandle(Me.Handle)
            If Not CurrentScreen.Primary Then
                Dim x As Integer = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) \ 2
                Dim y As Integer = ((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) \ 2)
                Me.Left = x
                Me.Top = y
                Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
