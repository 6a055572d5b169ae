' Replaces MessageBox.Show with a styled modal dialog built on this form. MostrarMensaje creates
' the form and applies an EstiloMsgBox, which sizes the caption, icon, text and buttons and
' enlarges the form to fit the text. It then sets the icon and sound, and shows only the buttons
' the MessageBoxButtons value needs, each carrying its DialogResult in Tag. Boton_Click copies the
' clicked Tag into Resultado and ends the modal loop. The Shown handler waits out any lock time,
' re-enables the buttons AsignarEstilo disabled, and focuses the default button, so Estilo must be
' assigned before the form is shown.
Imports System.Windows.Forms

Partial Public Class FormMensaje
  Public Enum EstiloBasico
    Pequenyo = 0
    Medio = 1
    Grande = 2
  End Enum

  ''' <summary>
  ''' A plain bag of layout settings filled from one of three presets; the presets share every
  ''' colour and font name and differ only in icon size, button height and font sizes.
  ''' </summary>
  Public Class EstiloMsgBox
    ' Milisegundos de bloqueo de la ventana al aparecer
    Public MilisegundosBloqueo As Integer
    Public BloquearTeclado As Boolean

    ' Caption and icon
    Public PixelsIcono As Integer
    Public PixelsAltoBoton As Integer

    ' Caption (texto)
    Public CabeForeColor As Color
    Public CabeBackColor As Color
    Public CabeBackColor2 As Color
    Public CabeFontBold As Boolean
    Public CabeFontSizeInPoints As Single
    Public CabeFontName As String

    ' Settings (color del cuerpo)
    Public FondoColorBorde As Color
    Public FondoColorDegradado1 As Color
    Public FondoColorDegradado2 As Color

    ' Settings (texto aviso)
    Public TextoFontBold As Boolean
    Public TextoFontSizeInPoints As Single
    Public TextoFontName As String
    Public TextoForeColor As Color

    ''' <summary>
    ''' An EstilInic outside the three enum values matches no Case, leaving sizes at 0, colours
    ''' empty and font names Nothing.
    ''' </summary>
    Public Sub New(ByVal Optional EstilInic As EstiloBasico = EstiloBasico.Medio, ByVal Optional msBloqueo As Integer = 0, ByVal Optional BloqueoTeclado As Boolean = False)
      MilisegundosBloqueo = msBloqueo
      BloquearTeclado = BloqueoTeclado

      Select Case EstilInic

        Case EstiloBasico.Pequenyo
          PixelsIcono = 48
          PixelsAltoBoton = 30

          CabeForeColor = Color.White
          CabeBackColor = Color.Maroon
          CabeBackColor2 = Color.Red
          CabeFontBold = True
          CabeFontSizeInPoints = 12.0
          CabeFontName = "Arial"

          FondoColorBorde = Color.Black
          FondoColorDegradado1 = Color.Gray
          FondoColorDegradado2 = Color.FromArgb(224, 224, 224)

          TextoFontBold = True
          TextoFontSizeInPoints = 9.0
          TextoFontName = "Arial"
          TextoForeColor = Color.DarkBlue

        Case EstiloBasico.Medio
          PixelsIcono = 64
          PixelsAltoBoton = 40

          CabeForeColor = Color.White
          CabeBackColor = Color.Maroon
          CabeBackColor2 = Color.Red
          CabeFontBold = True
          CabeFontSizeInPoints = 15.0
          CabeFontName = "Arial"

          FondoColorBorde = Color.Black
          FondoColorDegradado1 = Color.Gray
          FondoColorDegradado2 = Color.FromArgb(224, 224, 224)

          TextoFontBold = True
          TextoFontSizeInPoints = 12.0
          TextoFontName = "Arial"
          TextoForeColor = Color.DarkBlue

        Case EstiloBasico.Grande
          PixelsIcono = 64
          PixelsAltoBoton = 50

          CabeForeColor = Color.White
          CabeBackColor = Color.Maroon
          CabeBackColor2 = Color.Red
          CabeFontBold = True
          CabeFontSizeInPoints = 19.0
          CabeFontName = "Arial"

          FondoColorBorde = Color.Black
          FondoColorDegradado1 = Color.Gray
          FondoColorDegradado2 = Color.FromArgb(224, 224, 224)

          TextoFontBold = True
          TextoFontSizeInPoints = 16.0
          TextoFontName = "Arial"
          TextoForeColor = Color.DarkBlue

      End Select
    End Sub
  End Class

  ''' <summary>
  ''' This default is replaced by AsignarIcono, which is always called before the sound plays.
  ''' </summary>
  Public SonidoSistema As Media.SystemSound = Media.SystemSounds.Exclamation
  ''' <summary>
  ''' Set only by Boton_Click, so closing the dialog any other way returns DialogResult.None.
  ''' </summary>
  Public Resultado As DialogResult
  Public BotonDefecto As MessageBoxDefaultButton
  Public Estilo As EstiloMsgBox
  ''' <summary>
  ''' Takes the same arguments as MessageBox.Show, in the same order, plus an optional style that
  ''' falls back to the Medio preset.
  ''' </summary>
  Public Shared Function MostrarMensaje(ByVal Text As String,
          ByVal Caption As String,
          ByVal Buttons As MessageBoxButtons,
          ByVal icon As MessageBoxIcon,
          ByVal Optional defaultButton As MessageBoxDefaultButton = 0,
          ByVal Optional Estilo As EstiloMsgBox = Nothing) As DialogResult

    Dim TextAbort = "Abortar"
    Dim TextRetry = "Reintentar"
    Dim TextIgnore = "Ignorar"
    Dim TextOK = "Aceptar"
    Dim TextCancel = "Cancelar"
    Dim TextYes = "SÍ"
    Dim TextNo = "NO"
    Using dlg = New FormMensaje

      If Estilo Is Nothing Then
        Estilo = New EstiloMsgBox(EstiloBasico.Medio)
      End If
      ' The style is applied before the buttons are set up, because AsignarEstilo resets their
      ' Enabled state and resizes them, and it measures Text to grow the form.
      dlg.AsignarEstilo(Estilo, Text)
      dlg.AsignarIcono(icon)
      dlg.LblCaption.Text = Caption
      dlg.lblAviso.Text = Text
      ' All buttons start hidden, and only the ones passed to AsignarBoton become visible;
      ' OKCancel, for example, uses Boton2 and Boton3 and leaves Boton1 hidden.
      dlg.Boton1.Visible = False
      dlg.Boton2.Visible = False
      dlg.Boton3.Visible = False

      ' Set up buttons, based on parameter
      Select Case Buttons
        Case MessageBoxButtons.AbortRetryIgnore
          dlg.AsignarBoton(1, TextAbort, DialogResult.Abort, Color.Black)
          dlg.AsignarBoton(2, TextRetry, DialogResult.Retry, Color.Black)
          dlg.AsignarBoton(3, TextIgnore, DialogResult.Ignore, Color.Black)

        Case MessageBoxButtons.OK
          dlg.AsignarBoton(1, TextOK.ToUpper(), DialogResult.OK, Color.DarkGreen)

        Case MessageBoxButtons.OKCancel
          dlg.AsignarBoton(2, TextOK, DialogResult.OK, Color.DarkGreen)
          dlg.AsignarBoton(3, TextCancel, DialogResult.Cancel, Color.DarkRed)

        Case MessageBoxButtons.RetryCancel
          dlg.AsignarBoton(1, TextRetry, DialogResult.Retry, Color.DarkGreen)
          dlg.AsignarBoton(2, TextCancel, DialogResult.Cancel, Color.DarkRed)

        Case MessageBoxButtons.YesNo
          dlg.AsignarBoton(1, TextYes, DialogResult.Yes, Color.DarkGreen)
          dlg.AsignarBoton(2, TextNo, DialogResult.No, Color.DarkRed)

        Case MessageBoxButtons.YesNoCancel
          dlg.AsignarBoton(1, TextYes, DialogResult.Yes, Color.DarkGreen)
          dlg.AsignarBoton(2, TextNo, DialogResult.No, Color.DarkGreen)
          dlg.AsignarBoton(3, TextCancel.ToUpper(), DialogResult.Cancel, Color.DarkRed)

      End Select

      ' Set the default button, based on parameter
      dlg.BotonDefecto = defaultButton

      ' The sound plays just before the blocking ShowDialog, which returns once Boton_Click sets
      ' DialogResult.
      My.Computer.Audio.PlaySystemSound(dlg.SonidoSistema)
      dlg.ShowDialog()
      dlg.Refresh()
      Application.DoEvents()

      ' Resultado is read inside the Using block, before the form is disposed.
      Return dlg.Resultado
    End Using
  End Function
  ''' <summary>
  ''' Sets both the picture and the sound; Question, Asterisk and any unlisted value (including
  ''' None) all beep, and only None and the unlisted values fall back to the info picture.
  ''' </summary>
  Public Sub AsignarIcono(ByVal icon As MessageBoxIcon)
    ' Set up system beep and icon based on icon parameter
    Select Case icon
      Case MessageBoxIcon.Hand
        Icono.Image = My.Resources.Ico_Error
        SonidoSistema = Media.SystemSounds.Hand
      Case MessageBoxIcon.Exclamation
        Icono.Image = My.Resources.Ico_Exclamation
        SonidoSistema = Media.SystemSounds.Exclamation
      Case MessageBoxIcon.Question
        Icono.Image = My.Resources.Ico_Question
        SonidoSistema = Media.SystemSounds.Beep
      Case MessageBoxIcon.Asterisk
        Icono.Image = My.Resources.Ico_Info
        SonidoSistema = Media.SystemSounds.Beep
      Case Else
        ' No icon
        Icono.Image = My.Resources.Ico_Info
        SonidoSistema = Media.SystemSounds.Beep
    End Select
  End Sub
  ''' <summary>
  ''' Measures text with a hidden auto-sized label added to the form, then grows the form by the
  ''' difference between the measured sizes and the designer sizes.
  ''' </summary>
  Public Sub AsignarEstilo(ByVal Est As EstiloMsgBox, ByVal TextoAviso As String)
    Dim etiq As New Label()
    etiq.Visible = False
    Controls.Add(etiq)

    Estilo = Est
    ' While a lock time is set, the buttons stay disabled until zMsgBox_Shown has slept for that
    ' long.
    If Estilo.MilisegundosBloqueo > 0 Then
      Boton1.Enabled = False
      Boton2.Enabled = False
      Boton3.Enabled = False
    Else
      Boton1.Enabled = True
      Boton2.Enabled = True
      Boton3.Enabled = True
    End If

    With LblCaption
      .ForeColor = Est.CabeForeColor
      .BackColor = Est.CabeBackColor
    End With

    Dim altoinicial As Integer
    ' Measures one line of text in the caption font and makes the caption bar that height plus 6
    ' pixels.
    With etiq
      .Font = New Font(Est.CabeFontName, Est.CabeFontSizeInPoints,
                       If(Est.CabeFontBold, FontStyle.Bold, CType(0, FontStyle)), GraphicsUnit.Point)
      .MaximumSize = New Size()
      .Text = "A"
      .AutoSize = True
      altoinicial = LblCaption.Height
      LblCaption.Height = .Height + 6
    End With

    ' Icono
    Dim incrementoAltura = Est.PixelsIcono - Icono.Height
    Dim incrementoBoton = Est.PixelsAltoBoton - Boton1.Height
    Dim incrementoAltoBarra = LblCaption.Height - altoinicial

    Icono.Width = Est.PixelsIcono
    Icono.Height = Est.PixelsIcono
    With Icono
      ' The icon moves down by however much the caption bar grew.
      .Top += incrementoAltoBarra
    End With

    ' The message sits to the right of the icon with an 8-pixel gap, is as tall as the icon, and
    ' stretches to 8 pixels short of the form's right edge.
    lblAviso.Top = Icono.Top
    lblAviso.Left = Icono.Left + Icono.Width + 8
    lblAviso.Height = Est.PixelsIcono
    lblAviso.Width = Me.Width - lblAviso.Left - 8

    With lblAviso
      .Font = New Font(Est.TextoFontName, Est.TextoFontSizeInPoints,
                       If(Est.TextoFontBold, FontStyle.Bold, CType(0, FontStyle)), GraphicsUnit.Point)
      .BorderStyle = BorderStyle.None
      .ForeColor = Est.TextoForeColor

      ' Agrandar dialogo si es necesario
    End With
    Dim sz As Size
    sz = New Size(lblAviso.Width, lblAviso.Height)

    ' MaximumSize 800×600 makes long text wrap at 800 pixels and caps its height at 600; sz only
    ' grows, so a short message keeps the icon-height area.
    With etiq
      .Font = lblAviso.Font
      .BorderStyle = lblAviso.BorderStyle
      .MaximumSize = New Size(800, 600)
      .Text = TextoAviso
      .AutoSize = True
      If .Width > sz.Width Then
        sz.Width = .Width
      End If
      If .Height > sz.Height Then
        sz.Height = .Height
      End If
    End With

    ' The form grows by how much the text area exceeds the label; for example, a sz of 500×64
    ' against a 400×64 label adds 100 to Width, and Height also gains the icon, button and caption
    ' increments.
    Dim dimensionesagrandar As Size = Size.Subtract(sz, lblAviso.Size)
    Width += dimensionesagrandar.Width
    Height += dimensionesagrandar.Height + incrementoAltura + incrementoBoton + incrementoAltoBarra
    lblAviso.Size = sz

    ' Moving Top up by the same amount the height grew keeps each button's bottom edge in place.
    Boton1.Height = Est.PixelsAltoBoton
    With Boton1
      .Top -= incrementoBoton
    End With
    Boton2.Height = Est.PixelsAltoBoton
    With Boton2
      .Top -= incrementoBoton
    End With
    Boton3.Height = Est.PixelsAltoBoton
    With Boton3
      .Top -= incrementoBoton
    End With
  End Sub
  ''' <summary>
  ''' The DialogResult is stored in Tag for Boton_Click; any nBoton other than 1 or 2 selects
  ''' Boton3.
  ''' </summary>
  Public Sub AsignarBoton(ByVal nBoton As Integer,
                                 ByVal Texto As String,
                                 ByVal R As DialogResult,
                                 ByVal ColorLetra As Color,
                                 Optional ByVal Enfocar As Boolean = False)

    Dim Btn As Button
    Select Case nBoton
      Case 1
        Btn = Boton1
      Case 2
        Btn = Boton2
      Case 3
        Btn = Boton3
      Case Else
        Btn = Boton3
    End Select
    With Btn
      .Visible = True
      .Text = Texto
      .ForeColor = ColorLetra
      .Tag = R
      If Enfocar Then .Focus()
    End With
  End Sub
  Private Sub Boton_Click(sender As Object, e As EventArgs) Handles Boton1.Click,
                                     Boton2.Click, Boton3.Click, Boton3.Click
    Dim BotonPulsado As Button = sender
    ' Clicks on hidden or still-locked buttons are ignored, so no result is recorded during the
    ' lock time.
    If BotonPulsado.Visible = False OrElse BotonPulsado.Enabled = False Then
      Exit Sub
    End If
    Resultado = BotonPulsado.Tag
    ' OK a todo, podemos ocultar la ventana.
    DialogResult = Resultado
    Hide()
  End Sub
  Private Sub zMsgBox_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
    ' Lets the form paint before Thread.Sleep blocks the UI thread for the lock time.
    Application.DoEvents()

    ' Verificar si hay bloqueo y se debe desbloquear el dialogo
    If Estilo.MilisegundosBloqueo > 0 Then ' Unlock this dialog.
      System.Threading.Thread.Sleep(Estilo.MilisegundosBloqueo)
      Application.DoEvents()
      Boton1.Enabled = True
      Boton2.Enabled = True
      Boton3.Enabled = True
    End If

    ' Set MS-Windows default focus.
    Select Case BotonDefecto
      Case MessageBoxDefaultButton.Button1
        If Boton1.CanFocus Then
          Boton1.Focus()
          ActiveControl = Boton1
        End If
      Case MessageBoxDefaultButton.Button2
        If Boton2.CanFocus Then
          Boton2.Focus()
          ActiveControl = Boton2
        End If
      Case MessageBoxDefaultButton.Button3
        If Boton3.CanFocus Then
          Boton3.Focus()
          ActiveControl = Boton3
        End If
      Case Else
        If Boton1.CanFocus Then
          Boton1.Focus()
          ActiveControl = Boton1
        End If
    End Select
    Application.DoEvents()
  End Sub

  ''' <summary>
  ''' Alt+F4 is marked handled, so that key combination does not close the dialog.
  ''' </summary>
  Private Sub zFormAviso_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
    ' Esta ventana no se puede cerrar con el teclado
    If e.KeyCode = Keys.F4 AndAlso e.Alt = True Then
      e.Handled = True
    End If
  End Sub

  Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
    MyBase.OnHandleCreated(e)
    ' Force the alert window to be onscreen and centered
    Try
      ' A form created on a secondary screen is moved to the centre of the primary working area;
      ' for example, a 1920-wide area and a 600-wide form give Left 660.
      Dim s As Screen = Screen.FromHandle(Handle)
      If s.Primary = False Then
        Dim leftmargin As Integer = (Screen.PrimaryScreen.WorkingArea.Width - Width) \ 2
        Dim topmargin As Integer = (Screen.PrimaryScreen.WorkingArea.Height - Height) \ 2
        Left = leftmargin
        Top = topmargin
        StartPosition = FormStartPosition.Manual
      End If
    Catch ex As Exception
      'apenas bueno para que no salga error
    End Try
  End Sub
End Class
