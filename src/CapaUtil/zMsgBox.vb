' Shows a modal message box built on this form, with translated captions, an icon, a system sound
' and up to three buttons, and returns the DialogResult of the button chosen. The two shared
' functions create a zMsgBox and size it to the text through AsignarEstilo. They set the icon and
' sound through AsignarIcono and reveal and tag buttons through AsignarBoton, then show it with
' zInterCU.MostrarFormulario and read Resultado after it closes. A button click, or a key that
' FocoBotonera maps to a button, stores that button's tagged DialogResult in Resultado and closes
' the form. The Estilo field is set by AsignarEstilo and read again by the Shown and KeyDown
' handlers, so it must be assigned before the form is shown.
Imports CapaRecursos
Imports Traducs.Traducs
Public Class zMsgBox
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Holds the value returned to the caller; it is written only by Boton_Click and by the key
    ''' handler, so it keeps its default when the form closes any other way.
    ''' </summary>
    Public Resultado As DialogResult
    ''' <summary>
    ''' Read by the Shown handler to choose which button gets focus; callers must set it before the
    ''' form is shown.
    ''' </summary>
    Public BotonDefecto As MessageBoxDefaultButton
    Public Estilo As EstiloMsgBox
    ''' <summary>
    ''' Starts as Exclamation, but AsignarIcono overwrites it, so the sound played depends on the
    ''' icon passed in.
    ''' </summary>
    Public SonidoSistema As Media.SystemSound = Media.SystemSounds.Exclamation
    ''' <summary>
    ''' Declared WithEvents so that assigning a new Timer hooks AutoCloseTimer_Tick to it
    ''' automatically.
    ''' </summary>
    Public WithEvents AutoCloseTimer As Timer

    ''' <summary>
    ''' Each button shown through AsignarBoton is registered here with its shortcut letter; the
    ''' Shown and KeyDown handlers then use it for focus and key handling.
    ''' </summary>
    Private FocoBotonera As New zClsFocoBotonera(Color.FromArgb(255, 231, 181), 2)

    Public Sub New()
        InitializeComponent()
        ' Double buffering plus Opaque keeps the background from being erased before each paint.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.Opaque, True)
    End Sub

    ''' <summary>
    ''' The aliases below add no new sizes; each one maps onto Pequenyo or Medio.
    ''' </summary>
    Public Enum EstiloBasico
        Pequenyo
        Medio
        Grande
        ' Names other parts (Cocina, ServidorDePrecios) use: the usual size.
        Exclamacion = Medio
        Exclamation = Medio
        ModalSistema = Medio
        ' The name ServidorDePrecios's callers use for the plain information box.
        Informacion = Pequenyo
        ' The names ServidorMensajes's callers use for the plain and information boxes.
        Normal = Medio
        Informativo = Pequenyo
        mbInformacion = Pequenyo
    End Enum

    Public Class EstiloMsgBox

        ''' <summary>
        ''' Any value above zero disables all three buttons in AsignarEstilo and blocks the UI
        ''' thread for this many milliseconds once the form is shown; zero or less means no lock.
        ''' </summary>
        Public MilisegundosBloqueo As Integer
        ''' <summary>
        ''' When True, the KeyDown handler swallows every key for as long as the box is open, so the
        ''' buttons can only be used with the mouse.
        ''' </summary>
        Public BloquearTeclado As Boolean

        Public Sub New(Optional EstilInic As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False)
            MilisegundosBloqueo = msBloqueo
            BloquearTeclado = BloqueoTeclado
        End Sub
    End Class


    ''' <summary>
    ''' Same flow as MostrarMensaje, plus a timer that closes the box after TimeToAutoclose
    ''' milliseconds. A Windows Forms timer rejects an interval below 1, so the value must be
    ''' positive. On timeout, Tick sets the form's DialogResult, but this function returns
    ''' Resultado, which the timer does not touch.
    ''' </summary>
    Public Shared Function MostraMensajeConAutoclose(ByVal TimeToAutoclose As Integer,
                                                     ByVal Text As String,
                                              ByVal Caption As String,
                                              ByVal Buttons As MessageBoxButtons,
                                              ByVal icon As MessageBoxIcon,
                                              Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1,
                                              Optional ByVal Estilo As EstiloMsgBox = Nothing) As DialogResult

        'NOTA: : los textos van tal cual se quieren mostrar.

        Dim TXT_BTN_1 As String = zClsString.PrimeraEnMayusculas(Traduc(7629))
        ' Each caption comes from Traduc with its first letter capitalised. The Select below pairs
        ' them with results, and the same caption is reused where it means the same thing, for
        ' example one Cancel caption in three layouts.
        Dim TXT_BTN_2 As String = zClsString.PrimeraEnMayusculas(Traduc(1755))
        Dim TXT_BTN_3 As String = zClsString.PrimeraEnMayusculas(Traduc(7631))
        Dim TXT_BTN_4 As String = zClsString.PrimeraEnMayusculas(Traduc(575))
        Dim TXT_BTN_5 As String = zClsString.PrimeraEnMayusculas(Traduc(577))
        Dim TXT_BTN_6 As String = zClsString.PrimeraEnMayusculas(Traduc(7509))
        Dim TXT_BTN_7 As String = zClsString.PrimeraEnMayusculas(Traduc(3187))

        ' The Using block disposes the form after it closes, but only after Resultado has been
        ' read.
        Using MiMsg As New zMsgBox
            CheckForIllegalCrossThreadCalls = False
            ' A missing style falls back to the medium style, which has no lock, so Estilo is
            ' never Nothing when the Shown and KeyDown handlers read it.
            If Estilo Is Nothing Then
                Estilo = New EstiloMsgBox(EstiloBasico.Medio)
            End If
            'Asignar Estilo
            MiMsg.AsignarEstilo(Estilo, Text) 'aqui redimensiona el msgbox

            'Asignar el icono del form
            MiMsg.AsignarIcono(icon)

            ' Asigna el titulo del formulario
            MiMsg.Text = Caption

            ' Asigna el texto a mostrar
            MiMsg.lblAviso.Text = Text

            'Oculto todos los botones
            MiMsg.Boton1.Visible = False
            ' All three buttons start hidden, and AsignarBoton makes only the requested ones
            ' visible again; with OK alone, only Boton1 appears.
            MiMsg.Boton2.Visible = False
            MiMsg.Boton3.Visible = False

            ' Visualiza los botones indicados en el paramtro Buttons
            Select Case Buttons
                ' Any MessageBoxButtons value not listed here leaves all three buttons hidden.
                Case MessageBoxButtons.AbortRetryIgnore
                    MiMsg.AsignarBoton(1, TXT_BTN_1, Windows.Forms.DialogResult.Abort)
                    MiMsg.AsignarBoton(2, TXT_BTN_2, Windows.Forms.DialogResult.Retry)
                    MiMsg.AsignarBoton(3, TXT_BTN_3, Windows.Forms.DialogResult.Ignore)
                Case MessageBoxButtons.OK
                    MiMsg.AsignarBoton(1, TXT_BTN_4, Windows.Forms.DialogResult.OK, BotonNaranja.IconoBoton.Check)
                Case MessageBoxButtons.OKCancel
                    MiMsg.AsignarBoton(1, TXT_BTN_4, Windows.Forms.DialogResult.OK, BotonNaranja.IconoBoton.Check)
                    MiMsg.AsignarBoton(2, TXT_BTN_5, Windows.Forms.DialogResult.Cancel, BotonNaranja.IconoBoton.Aspa)
                Case MessageBoxButtons.RetryCancel
                    MiMsg.AsignarBoton(1, TXT_BTN_2, Windows.Forms.DialogResult.Retry)
                    MiMsg.AsignarBoton(2, TXT_BTN_5, Windows.Forms.DialogResult.Cancel)
                Case MessageBoxButtons.YesNo
                    MiMsg.AsignarBoton(1, TXT_BTN_6, Windows.Forms.DialogResult.Yes, BotonNaranja.IconoBoton.Check)
                    MiMsg.AsignarBoton(2, TXT_BTN_7, Windows.Forms.DialogResult.No, BotonNaranja.IconoBoton.Aspa)
                Case MessageBoxButtons.YesNoCancel
                    MiMsg.AsignarBoton(1, TXT_BTN_6, Windows.Forms.DialogResult.Yes)
                    MiMsg.AsignarBoton(2, TXT_BTN_7, Windows.Forms.DialogResult.No)
                    MiMsg.AsignarBoton(3, TXT_BTN_5, Windows.Forms.DialogResult.Cancel)
            End Select

            ' Asigna boton por defecto
            MiMsg.BotonDefecto = defaultButton

            ' Emite sonido
            My.Computer.Audio.PlaySystemSound(MiMsg.SonidoSistema)

            'Icono de la app
            MiMsg.Icon = zClsAplicacion.IconoDeLaAplicacion()
            'iniciamos el autoclose
            MiMsg.AutoCloseTimer = New Timer With {.Interval = TimeToAutoclose, .Enabled = True}
            ' The timer starts before the form is shown, so the countdown includes the lock time
            ' from Estilo.MilisegundosBloqueo.
            MiMsg.AutoCloseTimer.Start()
            ' Ahora muestra el msgbox
            zInterCU.MostrarFormulario(MiMsg, Nothing)
            ' Reached only after the modal form closes; stopping the timer here covers the case
            ' where a button closed the form before the timer fired.
            MiMsg.AutoCloseTimer.Enabled = False
            MiMsg.AutoCloseTimer.Dispose()
            Return MiMsg.Resultado
        End Using
    End Function

    ''' <summary>
    ''' Muestra un msgbox con un control de estilo y color.
    ''' (SubClase)
    ''' </summary>
    ''' <param name="Text"></param>
    ''' <param name="Caption"></param>
    ''' <param name="Buttons"></param>
    ''' <param name="icon"></param>
    ''' <param name="defaultButton"></param>
    ''' <param name="Estilo"></param>
    ''' <returns></returns>
    Public Shared Function MostrarMensaje(ByVal Text As String,
                                              ByVal Caption As String,
                                              ByVal Buttons As MessageBoxButtons,
                                              ByVal icon As MessageBoxIcon,
                                              Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1,
                                              Optional ByVal Estilo As EstiloMsgBox = Nothing) As DialogResult

        'NOTA: : los textos van tal cual se quieren mostrar.

        Dim TXT_BTN_1 As String = zClsString.PrimeraEnMayusculas(Traduc(7629))
        Dim TXT_BTN_2 As String = zClsString.PrimeraEnMayusculas(Traduc(1755))
        Dim TXT_BTN_3 As String = zClsString.PrimeraEnMayusculas(Traduc(7631))
        Dim TXT_BTN_4 As String = zClsString.PrimeraEnMayusculas(Traduc(575))
        Dim TXT_BTN_5 As String = zClsString.PrimeraEnMayusculas(Traduc(577))
        Dim TXT_BTN_6 As String = zClsString.PrimeraEnMayusculas(Traduc(7509))
        Dim TXT_BTN_7 As String = zClsString.PrimeraEnMayusculas(Traduc(3187))

        ' The steps run in this order because AsignarEstilo must assign Estilo before display, and
        ' AsignarIcono must run before the sound is played.
        Using MiMsg As New zMsgBox
            CheckForIllegalCrossThreadCalls = False
            If Estilo Is Nothing Then
                Estilo = New EstiloMsgBox(EstiloBasico.Medio)
            End If
            'Asignar Estilo
            MiMsg.AsignarEstilo(Estilo, Text) 'aqui redimensiona el msgbox

            'Asignar el icono del form
            MiMsg.AsignarIcono(icon)

            ' Asigna el titulo del formulario
            MiMsg.Text = Caption

            ' Asigna el texto a mostrar
            MiMsg.lblAviso.Text = Text

            'Oculto todos los botones
            MiMsg.Boton1.Visible = False
            MiMsg.Boton2.Visible = False
            MiMsg.Boton3.Visible = False

            ' Visualiza los botones indicados en el paramtro Buttons
            Select Case Buttons
                Case MessageBoxButtons.AbortRetryIgnore
                    MiMsg.AsignarBoton(1, TXT_BTN_1, Windows.Forms.DialogResult.Abort)
                    MiMsg.AsignarBoton(2, TXT_BTN_2, Windows.Forms.DialogResult.Retry)
                    MiMsg.AsignarBoton(3, TXT_BTN_3, Windows.Forms.DialogResult.Ignore)
                Case MessageBoxButtons.OK
                    MiMsg.AsignarBoton(1, TXT_BTN_4, Windows.Forms.DialogResult.OK, BotonNaranja.IconoBoton.Check)
                Case MessageBoxButtons.OKCancel
                    MiMsg.AsignarBoton(1, TXT_BTN_4, Windows.Forms.DialogResult.OK, BotonNaranja.IconoBoton.Check)
                    MiMsg.AsignarBoton(2, TXT_BTN_5, Windows.Forms.DialogResult.Cancel, BotonNaranja.IconoBoton.Aspa)
                Case MessageBoxButtons.RetryCancel
                    MiMsg.AsignarBoton(1, TXT_BTN_2, Windows.Forms.DialogResult.Retry)
                    MiMsg.AsignarBoton(2, TXT_BTN_5, Windows.Forms.DialogResult.Cancel)
                Case MessageBoxButtons.YesNo
                    MiMsg.AsignarBoton(1, TXT_BTN_6, Windows.Forms.DialogResult.Yes, BotonNaranja.IconoBoton.Check)
                    MiMsg.AsignarBoton(2, TXT_BTN_7, Windows.Forms.DialogResult.No, BotonNaranja.IconoBoton.Aspa)
                Case MessageBoxButtons.YesNoCancel
                    MiMsg.AsignarBoton(1, TXT_BTN_6, Windows.Forms.DialogResult.Yes)
                    MiMsg.AsignarBoton(2, TXT_BTN_7, Windows.Forms.DialogResult.No)
                    MiMsg.AsignarBoton(3, TXT_BTN_5, Windows.Forms.DialogResult.Cancel)
            End Select

            ' Asigna boton por defecto
            MiMsg.BotonDefecto = defaultButton

            ' Emite sonido
            My.Computer.Audio.PlaySystemSound(MiMsg.SonidoSistema)

            'Icono de la app
            MiMsg.Icon = zClsAplicacion.IconoDeLaAplicacion()

            ' Ahora muestra el msgbox
            zInterCU.MostrarFormulario(MiMsg, Nothing)
            ' Resultado still holds the value that Boton_Click or the key handler stored before
            ' closing.
            Return MiMsg.Resultado
        End Using
    End Function

    ''' <summary>
    ''' Chooses both the picture and the system sound; any icon not listed, including None, gets the
    ''' information picture and a beep.
    ''' </summary>
    Public Sub AsignarIcono(icon As MessageBoxIcon)
        Select Case icon
            Case MessageBoxIcon.Error
                Me.Icono.Image = My.Resources.msgbox_stop
                Me.SonidoSistema = Media.SystemSounds.Hand
            Case MessageBoxIcon.Exclamation
                Me.Icono.Image = My.Resources.msgbox_stop
                Me.SonidoSistema = Media.SystemSounds.Exclamation
            Case MessageBoxIcon.Question
                Me.Icono.Image = My.Resources.msgbox_interrogante
                Me.SonidoSistema = Media.SystemSounds.Beep
            Case MessageBoxIcon.Information
                Me.Icono.Image = My.Resources.msgbox_info
                Me.SonidoSistema = Media.SystemSounds.Beep
            Case Else
                Me.Icono.Image = My.Resources.msgbox_info
                Me.SonidoSistema = Media.SystemSounds.Beep
        End Select
    End Sub


    ''' <summary>
    ''' Measures the text on a hidden, auto-sized copy of lblAviso and grows the form by the
    ''' difference in size. Because the copy's minimum size is lblAviso's own size, the difference
    ''' is never negative, so the form only ever grows. For example, with lblAviso at 300x60 and
    ''' text measuring 520x90, the form grows by 220x30. The 800x600 maximum caps the growth at
    ''' 500x540.
    ''' </summary>
    Public Sub AsignarEstilo(Est As EstiloMsgBox, TextoAviso As String)
        Estilo = Est
        If Estilo.MilisegundosBloqueo > 0 Then
            Me.Boton1.Enabled = False
            Me.Boton2.Enabled = False
            Me.Boton3.Enabled = False
        End If

        Dim lblTemp As New Label
        ' The temporary label must be added to a form control collection so that AutoSize can
        ' measure with the same font before it is removed again.
        Me.Controls.Add(lblTemp)
        lblTemp.Font = Me.lblAviso.Font
        lblTemp.BorderStyle = Me.lblAviso.BorderStyle
        lblTemp.ForeColor = Color.Transparent
        lblTemp.MaximumSize = New Size(800, 600)
        lblTemp.MinimumSize = New Size(Me.lblAviso.Width, Me.lblAviso.Height)
        lblTemp.Text = TextoAviso
        lblTemp.AutoSize = True
        Dim NuevoTamanyo As Drawing.Size = lblTemp.Size - Me.lblAviso.Size
        Me.Controls.Remove(lblTemp)

        Me.Width = Me.Width + NuevoTamanyo.Width
        Me.Height = Me.Height + NuevoTamanyo.Height

        ' The label and icon are centred across the panel's width after the resize; for example, a
        ' panel 520 wide with a label 300 wide puts the label at 110.
        Me.lblAviso.Left = (Me.PanelPpal.Width - Me.lblAviso.Width) / 2
        Me.Icono.Left = (Me.PanelPpal.Width - Me.Icono.Width) / 2
    End Sub


    Public Sub AsignarBoton(ByVal nBoton As Integer, Texto As String, R As DialogResult)
        AsignarBoton(nBoton, Texto, R, BotonNaranja.IconoBoton.Ninguno)
    End Sub

    ''' <summary>
    ''' Any button number other than 1 or 2 targets Boton3. Tag carries the DialogResult that
    ''' Boton_Click later copies into Resultado.
    ''' </summary>
    Public Sub AsignarBoton(ByVal nBoton As Integer, Texto As String, R As DialogResult, icono As BotonNaranja.IconoBoton)
        Dim b As BotonNaranja
        Select Case nBoton
            Case 1
                b = Boton1
            Case 2
                b = Boton2
            Case 3
                b = Boton3
            Case Else
                b = Boton3
        End Select
        b.Visible = True
        b.Text = Texto
        b.Tag = R
        b.Icono = icono
        ' The shortcut key is the first letter of the caption (none for an empty caption).
        FocoBotonera.AddBoton(b, Microsoft.VisualBasic.Left(Texto, 1).ToUpper)
    End Sub

    Private Sub Boton_Click(sender As Object, e As EventArgs) Handles Boton1.Click, Boton2.Click, Boton3.Click
        Dim b As BotonNaranja = sender
        ' The check guards against clicks on a hidden button, or on a button that is still
        ' disabled during the lock.
        If b.Visible AndAlso b.Enabled Then
            Resultado = b.Tag
            Me.Close()
        End If
    End Sub

    Private Sub zMsgBox_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Lets the form paint before the optional Sleep, so the message is visible while the UI
        ' thread is blocked.
        Application.DoEvents()
        If Estilo.MilisegundosBloqueo > 0 Then
            System.Threading.Thread.Sleep(Estilo.MilisegundosBloqueo)
            ' Input queued during the lock is drained while the buttons are still disabled.
            Application.DoEvents()
            Me.Boton1.Enabled = True
            Me.Boton2.Enabled = True
            Me.Boton3.Enabled = True
        End If

        ' Unknown values fall back to Boton1. Focus is set after the buttons are re-enabled,
        ' because a disabled button cannot take focus.
        Select Case BotonDefecto
            Case System.Windows.Forms.MessageBoxDefaultButton.Button1
                FocoBotonera.EnfocaBoton(Boton1)
            Case System.Windows.Forms.MessageBoxDefaultButton.Button2
                FocoBotonera.EnfocaBoton(Boton2)
            Case System.Windows.Forms.MessageBoxDefaultButton.Button3
                FocoBotonera.EnfocaBoton(Boton3)
            Case Else
                FocoBotonera.EnfocaBoton(Boton1)
        End Select
        Application.DoEvents()
    End Sub

    Private Sub zFormAviso_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Boton1 stays disabled during the lock, so this check also ignores keys while the lock is
        ' active.
        If Me.Estilo.BloquearTeclado OrElse Not Me.Boton1.Enabled Then
            e.Handled = True
            Exit Sub
        End If
        ' Alt+F4 is swallowed here, but only when this handler receives the keystroke.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
            Exit Sub
        End If
        Dim SalirConEscape As Boolean
        ' A non-Nothing return from ProcesaTecla is taken as the chosen result. SalirConEscape is
        ' an output flag that closes the box without setting Resultado.
        Dim R = FocoBotonera.ProcesaTecla(e.KeyCode, SalirConEscape)
        If Not R Is Nothing Then
            Resultado = R
            Me.Close()
        End If
        If SalirConEscape Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' When the window's handle lands on a secondary monitor, the form is moved to the centre of
    ''' the primary working area. For example, with a working area of 1920x1040 and a 400x200 form,
    ''' Left is 760 and Top is 420. Any exception here leaves the default position unchanged.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As System.EventArgs)
        MyBase.OnHandleCreated(e)
        Try
            Dim currentScreen As Screen = Screen.FromHandle(Me.Handle)
            If currentScreen.Primary = False Then
                Dim screenWidth As Integer = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
                Dim screenHeight As Integer = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height

                Dim nuevoLeft As Integer = screenWidth - Me.Width
                Me.Left = nuevoLeft \ 2

                Dim nuevoTop As Integer = screenHeight - Me.Height
                Me.Top = nuevoTop \ 2

                Me.StartPosition = FormStartPosition.Manual
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Disables and disposes the timer first so that it cannot fire twice. It then sets the form's
    ''' own DialogResult to Cancel and closes the form.
    ''' </summary>
    Private Sub AutoCloseTimer_Tick(sender As Object, e As EventArgs) Handles AutoCloseTimer.Tick
        AutoCloseTimer.Enabled = False
        AutoCloseTimer.Dispose()
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
