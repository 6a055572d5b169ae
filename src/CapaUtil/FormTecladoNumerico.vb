' Shows a numeric keypad form and hands back what the user typed: as a decimal, a phone number
' string or a password string. The three public Seleccionar methods all funnel into
' SeleccionarGeneral. It resets the per-call state, lays out the subtitle labels, picks the keypad
' style and applies the optional key appearance row. It then shows the form, and once that returns
' it copies the accept/cancel result to the caller. Keyboard input is routed to the same
' Calculadora actions as the on-screen keys, and the Accept and Cancel buttons end the dialog by
' hiding the form.
Imports CapaRecursos

Public Class FormTecladoNumerico
    ''' <summary>
    ''' Result text copied from Calculadora.LabCal on Accept; it stays at the "" set by
    ''' SeleccionarGeneral when the user cancels.
    ''' </summary>
    Private SeleccionNumero As String
    Private SeleccionPwdOk As Boolean
    Private CancelarSeleccion As Boolean
    ''' <summary>
    ''' True for price confirmation calls, so Enter alone can never accept the value.
    ''' </summary>
    Private DeshabilitarEnter As Boolean
    Private EsNumeroTelefono As Boolean
    ''' <summary>
    ''' Uppercased alphanumeric characters collected by the KeyPress handler.
    ''' </summary>
    Private Teclado As String = ""

    ''' <summary>
    ''' Optional row with the columns Apariencia, RadioEsquinas, Tamanyo_Borde and the three colour
    ''' columns read in SeleccionarGeneral.
    ''' </summary>
    Public AparienciaTeclaCalculadora As DataRow = Nothing

    Public Sub New()
        InitializeComponent()

        Me.TraducirFormulario()
    End Sub

    Public Sub Seleccionar(ByRef Numero As Decimal, ByRef Cancel As Boolean, ByVal ValorInicial As String,
                           ByVal Titulo As String, ByVal ConDecimales As Boolean, ByVal BotonCancelar As Boolean,
                           Optional ByVal Subtitulo As String = "", Optional ByVal PasswordChar As Char = Chr(0),
                           Optional ByVal SubtituloDer As String = "", Optional EsConfirmacionPrecio As Boolean = False)
        Calculadora.CerosALaIzquierda = True

        Dim Texto As String = ""
        SeleccionarGeneral(Texto, Cancel, ValorInicial, Titulo, ConDecimales, BotonCancelar, Subtitulo, PasswordChar, SubtituloDer, EsConfirmacionPrecio)
        ' A cancelled or non-numeric entry leaves Texto unparseable, so TryParse sets Numero to 0.
        ' For example, cancelling gives Texto "" and therefore Numero 0.
        Decimal.TryParse(Texto, Numero)
    End Sub

    Public Sub SeleccionarTelefono(ByRef Numero As String, ByRef Cancel As Boolean, ByVal ValorInicial As String,
                           ByVal Titulo As String, ByVal BotonCancelar As Boolean,
                           Optional ByVal Subtitulo As String = "", Optional ByVal SubtituloDer As String = "")

        Calculadora.CerosALaIzquierda = True

        ' Passes ConDecimales False and EsNumTelefono True, so the phone keypad style is used and
        ' leading zeros are kept.
        SeleccionarGeneral(Numero, Cancel, ValorInicial, Titulo, False, BotonCancelar, Subtitulo, Chr(0), SubtituloDer, False, True)
    End Sub

    Public Sub SeleccionarContrasenya(ByRef Pwd As String, ByRef Cancel As Boolean, ByVal ValorInicial As String,
                           ByVal Titulo As String, ByVal ConDecimales As Boolean, ByVal BotonCancelar As Boolean,
                           Optional ByVal Subtitulo As String = "", Optional ByVal PasswordChar As Char = Chr(0), Optional ByVal SubtituloDer As String = "")

        SeleccionarGeneral(Pwd, Cancel, ValorInicial, Titulo, ConDecimales, BotonCancelar, Subtitulo, PasswordChar, SubtituloDer)
    End Sub

    ''' <summary>
    ''' Pwd receives the raw keypad text. Cancel is True only if the Cancel button, or Escape or
    ''' Alt+F4 with that button visible, closed the form.
    ''' </summary>
    Private Sub SeleccionarGeneral(ByRef Pwd As String, ByRef Cancel As Boolean, ByVal ValorInicial As String,
                           ByVal Titulo As String, ByVal ConDecimales As Boolean, ByVal BotonCancelar As Boolean,
                           Optional ByVal Subtitulo As String = "", Optional ByVal PasswordChar As Char = Chr(0), Optional ByVal SubtituloDer As String = "", Optional EsConfirmacionPrecio As Boolean = False, Optional EsNumTelefono As Boolean = False)

        ' Reset on every call so results from an earlier use of the same form instance do not leak
        ' through.
        Me.SeleccionNumero = ""
        Me.SeleccionPwdOk = False
        Me.CancelarSeleccion = False
        Me.DeshabilitarEnter = EsConfirmacionPrecio
        Me.EsNumeroTelefono = EsNumTelefono

        If Titulo.Trim <> "" Then Me.Text = Titulo.Trim

        If Subtitulo.Trim <> "" Then Me.LabelSubtitulo.Text = Subtitulo.Trim
        If SubtituloDer.Trim <> "" Then Me.LabelSubtituloDer.Text = SubtituloDer.Trim

        Dim Reduccion As Integer = 0
        ' With both subtitles empty, both labels are hidden and the form shrinks by one label
        ' height. With only one subtitle, the visible label takes over the hidden one's width, and
        ' for the right one also its position.
        If Subtitulo.Trim = "" And SubtituloDer.Trim = "" Then
            Me.LabelSubtitulo.Visible = False
            Me.LabelSubtituloDer.Visible = False
            Reduccion += Me.LabelSubtitulo.Height
        Else
            If SubtituloDer.Trim = "" Then
                Me.LabelSubtitulo.Width += Me.LabelSubtituloDer.Width
                Me.LabelSubtituloDer.Visible = False
            ElseIf Subtitulo.Trim = "" Then
                Me.LabelSubtituloDer.Location = Me.LabelSubtitulo.Location
                Me.LabelSubtituloDer.Width += Me.LabelSubtitulo.Width
                Me.LabelSubtitulo.Visible = False
            End If
        End If
        Me.Height -= Reduccion

        If EsNumeroTelefono Then
            Calculadora.EstiloVisual = zCalculadora.TipoEstiloVisual.SimpleCuadradoTelefono
        Else
            If ConDecimales Then
                Calculadora.EstiloVisual = zCalculadora.TipoEstiloVisual.SimpleCuadrado
            Else
                Calculadora.EstiloVisual = zCalculadora.TipoEstiloVisual.SimpleCuadradoSinDecimales
            End If
        End If

        Calculadora.CerosALaIzquierda = Not Calculadora.CerosALaIzquierda
        If EsNumeroTelefono Then Calculadora.CerosALaIzquierda = True

        Calculadora.PasswordChar = PasswordChar
        ' The initial value is trimmed before the keypad shows it.
        Calculadora.LabCal = ValorInicial.Trim

        If AparienciaTeclaCalculadora IsNot Nothing Then
            ' All values are converted before AplicarConfiguracionVisual runs. A missing column or
            ' an unconvertible value therefore throws, the exception is swallowed and no
            ' appearance change is applied. Apariencia = 1 selects Nuevo; any other number keeps
            ' Clasico.
            Try
                ' Aplicar apariencia de tecla

                Dim Estilo As zTeclaBase.EstilosVisualesTecla = zTeclaBase.EstilosVisualesTecla.Clasico
                If CInt(AparienciaTeclaCalculadora("Apariencia")) = 1 Then Estilo = zTeclaBase.EstilosVisualesTecla.Nuevo

                Dim RadioEsquinas As Integer = CInt(AparienciaTeclaCalculadora("RadioEsquinas"))
                Dim TamanyoBorde As Integer = CInt(AparienciaTeclaCalculadora("Tamanyo_Borde"))
                ' Colours are stored as OLE colour integers and converted with
                ' ColorTranslator.FromOle.
                Dim ColorBorde As Color = ColorTranslator.FromOle(CInt(AparienciaTeclaCalculadora("Color_Borde")))
                Dim ColorTexto As Color = ColorTranslator.FromOle(CInt(AparienciaTeclaCalculadora("Color_Texto")))
                Dim ColorInterior As Color = ColorTranslator.FromOle(CInt(AparienciaTeclaCalculadora("Color_Interior")))
                Calculadora.AplicarConfiguracionVisual(Estilo, RadioEsquinas, TamanyoBorde, ColorBorde, ColorTexto, ColorInterior)
            Catch ex As Exception
            End Try
        End If

        ' Without a Cancel button, Accept is stretched to span the keypad's left edge and width.
        If BotonCancelar = False Then
            Me.BtnCancelar.Visible = False
            Me.BtnAceptar.Left = Calculadora.Left
            Me.BtnAceptar.Width = Calculadora.Width
        End If

        CapaUtil.zInterCU.MostrarFormulario(Me, Nothing)

        ' These results are read as soon as MostrarFormulario returns. The button handlers set
        ' them before hiding the form.
        Pwd = Me.SeleccionNumero
        Cancel = CancelarSeleccion
    End Sub

    Private Sub FormTpvTecladoNumerico_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' AndAlso binds tighter than OrElse, so this matches Escape, or F4 with Alt. Both are
        ' marked handled, and they cancel only when the Cancel button is visible.
        If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
            If Me.BtnCancelar.Visible Then BtnCancelar_Click(sender, e)
        ElseIf e.KeyCode = Keys.Enter Then
            If Not DeshabilitarEnter Then
                BtnAceptar_Click(sender, e)
            End If
        Else
            If e.KeyCode = Keys.NumPad0 OrElse e.KeyCode = Keys.D0 Then Calculadora.Pulsar0()
            If e.KeyCode = Keys.NumPad1 OrElse e.KeyCode = Keys.D1 Then Calculadora.Pulsar1()
            If e.KeyCode = Keys.NumPad2 OrElse e.KeyCode = Keys.D2 Then Calculadora.Pulsar2()
            If e.KeyCode = Keys.NumPad3 OrElse e.KeyCode = Keys.D3 Then Calculadora.Pulsar3()
            If e.KeyCode = Keys.NumPad4 OrElse e.KeyCode = Keys.D4 Then Calculadora.Pulsar4()
            If e.KeyCode = Keys.NumPad5 OrElse e.KeyCode = Keys.D5 Then Calculadora.Pulsar5()
            If e.KeyCode = Keys.NumPad6 OrElse e.KeyCode = Keys.D6 Then Calculadora.Pulsar6()
            If e.KeyCode = Keys.NumPad7 OrElse e.KeyCode = Keys.D7 Then Calculadora.Pulsar7()
            If e.KeyCode = Keys.NumPad8 OrElse e.KeyCode = Keys.D8 Then Calculadora.Pulsar8()
            If e.KeyCode = Keys.NumPad9 OrElse e.KeyCode = Keys.D9 Then Calculadora.Pulsar9()
            If e.KeyCode = Keys.Back Then Calculadora.PulsarBS()
            ' The numpad Decimal key and the comma always add the separator. The period key adds
            ' it only in the SimpleCuadrado style.
            If e.KeyCode = Keys.Decimal OrElse e.KeyCode = Keys.Oemcomma OrElse (e.KeyCode = Keys.OemPeriod AndAlso Calculadora.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.SimpleCuadrado) Then Calculadora.PulsarPunto()
            ' The E key acts as clear, but only in the no-decimals style.
            If e.KeyCode = Keys.E AndAlso Calculadora.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.SimpleCuadradoSinDecimales Then Calculadora.PulsarC()
        End If
    End Sub

    Private Sub FormTpvTecladoNumerico_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        Dim intAscii As Integer
        intAscii = Asc(e.KeyChar)

        ' Codes 48–57 are the digits 0–9. A "+" is accepted only in phone mode and only as the
        ' very first collected character.
        If (intAscii >= 48 AndAlso intAscii <= 57) OrElse (intAscii >= Asc("a") AndAlso intAscii <= Asc("z")) OrElse (intAscii >= Asc("A") AndAlso intAscii <= Asc("Z")) OrElse (intAscii = Asc("+") AndAlso Teclado = "" AndAlso EsNumeroTelefono) Then
            Teclado &= e.KeyChar.ToString.ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Copies the keypad text as the result and clears the cancel flag before hiding.
    ''' </summary>
    Private Sub BtnAceptar_Click(sender As Object, e As EventArgs) Handles BtnAceptar.Click
        SeleccionNumero = Calculadora.LabCal
        SeleccionPwdOk = False
        CancelarSeleccion = False
        Hide()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        ' SeleccionNumero is left as it was, normally "", so callers receive empty text on cancel.
        CancelarSeleccion = True
        Hide()
    End Sub

    ''' <summary>
    ''' Called from the constructor after InitializeComponent. It sets the button captions from the
    ''' Traducs text lookups.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        Me.BtnAceptar.Text = Traducs.Traducs.Traduc(575)
        Me.BtnCancelar.Text = Traducs.Traducs.Traduc(577)
    End Sub
End Class
