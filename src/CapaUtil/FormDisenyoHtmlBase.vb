' Provides a base Windows Forms designer for HTML email templates built around an HTML editor
' control. Toolbar buttons push formatting into the editor, and the editor's
' ActualizaEntornoGrafico event pulls the formatting at the caret back onto the buttons, so state
' flows both ways. A ClsDisenyosHtml controller supplies the starting HTML, the settings for the
' field-picker form and the field markup, and it saves the result. Derived forms must call
' SetConfiguracion after construction, before saving or inserting fields, because those paths use
' the controller and the picker form it sets up. Saving and help are overridable hooks.
Imports Traducs.Traducs

''' <summary>
''' Formulario base para edición de diseños HTML
''' </summary>
Public Class FormDisenyoHtmlBase
    Inherits FormBaseVisual

#Region "Constructores"
    Public Sub New()

        InitializeComponent()

        'Centra el form en el centro de pantalla
        Me.CenterToScreen()

        'ToolTips para los botones
        toolTipBotones = New ToolTip
        ' Delays are in milliseconds: a tip appears after 1 s, stays 5 s, and takes 0.5 s when
        ' moving between buttons. ShowAlways shows tips even when the form is not active.
        toolTipBotones.AutoPopDelay = 5000
        toolTipBotones.InitialDelay = 1000
        toolTipBotones.ReshowDelay = 500
        toolTipBotones.ShowAlways = True

        'coloco el texto del título
        Me.GroupBoxInicio.Text = Traduc(3141)
        Me.GroupBoxFormato.Text = Traduc(17519)
        Me.GrupBoxMensaje.Text = Traduc(7385)

        'Grupo Breves
        'colocar el texto del boton guardar
        Me.btnGuardar.Text = "     " & Traduc(2484)
        'coloco el texto del boton Salir
        Me.btnSalir.Text = "     " & Traduc(608)
        'GroupBoxInsertar
        Me.GroupBoxInsertar.Text = Traduc(3055)

        'Tooltips
        'Grupo Inicio
        toolTipBotones.SetToolTip(bold, Traduc(17520))
        toolTipBotones.SetToolTip(italic, Traduc(17521))
        toolTipBotones.SetToolTip(underline, Traduc(17522))
        toolTipBotones.SetToolTip(enlaceHtml, Traduc(17523))
        toolTipBotones.SetToolTip(clearFormat, Traduc(17524))

        'Grupo Formato
        'alineacion
        toolTipBotones.SetToolTip(leftAling, Traduc(17525))
        toolTipBotones.SetToolTip(centerAling, Traduc(17526))
        toolTipBotones.SetToolTip(rightAlign, Traduc(17527))
        toolTipBotones.SetToolTip(justifyAlign, Traduc(17528))
        toolTipBotones.SetToolTip(fontComboBox, Traduc(17529))
        toolTipBotones.SetToolTip(fontSize, Traduc(17530))
        'colores
        toolTipBotones.SetToolTip(textColor, Traduc(17531))
        toolTipBotones.SetToolTip(backgroundColor, Traduc(17532))
        'listas
        toolTipBotones.SetToolTip(bOL, Traduc(17533))
        toolTipBotones.SetToolTip(bUL, Traduc(17534))

        'Grupo Insertar
        toolTipBotones.SetToolTip(btnSeparadorHorizontal, Traduc(17535))
        toolTipBotones.SetToolTip(insertarCampoAsociado, Traduc(17517))

        'Breves
        toolTipBotones.SetToolTip(ayuda, Traduc(583))

        Me.Text = "DISEÑADOR DE PLANTILLAS DE EMAIL"

    End Sub
#End Region

#Region "Procedimientos Públicos"
    ''' <summary>
    ''' Inicia el controller
    ''' </summary>
    Protected Sub SetConfiguracion(m_controller As ClsDisenyosHtml)

        ' Stores the controller for later saves and field lookups, then loads its HTML into the
        ' editor before the editor is initialised.
        _controller = m_controller

        Me.Text = "DISEÑADOR DE PLANTILLAS DE EMAIL"
        htmlEditor.BodyHTML = _controller.DisenyoHTML
        htmlEditor.Inicializar(True, True)

        'Formulario asociado
        _frmCampoAsociado = New FormCampoAsociado
        _frmCampoAsociado.NombreCDS = _controller.RutaCDS
        _frmCampoAsociado.FiltroAplicacion = _controller.FiltroAplicacion
        _frmCampoAsociado.MascaraNombreDisenyo = _controller.MascaraDisenyo
        _frmCampoAsociado.StartPosition = FormStartPosition.Manual

        ' Places the picker near the designer's top-right corner, 10 px in from each edge. For
        ' example, a form at X=100 that is 800 wide with a 300-wide picker puts the picker at
        ' X=100+800-300-10=590. This is computed once, so moving the designer later does not move
        ' the picker.
        _frmCampoAsociado.Location = New Point(Me.Location.X + Me.Size.Width - _frmCampoAsociado.Width - 10, Me.Location.Y + 10)
        _frmCampoAsociado.Owner = Me


    End Sub

    ''' <summary>
    ''' Acción que se realiza al guardar.
    ''' </summary>
    Protected Overridable Sub AlGuardar()

        ' A null body skips saving and shows no message. Otherwise the controller's Boolean result
        ' chooses between the information and error messages.
        If htmlEditor.BodyHTML IsNot Nothing Then
            If _controller.GuardarDisenyo(htmlEditor.BodyHTML) Then
                zInterCU.MessageBoxOk(Traduc(3448), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
            Else
                zInterCU.MessageBoxOk(Traduc(11423), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            End If
        End If

    End Sub
#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' Actualiza los botones segun estilo activo
    ''' </summary>
    Private Sub ActualizarEstadoControles(ByVal sender As Object, ByVal e As EventArgs) Handles htmlEditor.ActualizaEntornoGrafico

        'grupo inicio
        bold.Checked = Me.htmlEditor.Bold
        ' Setting Checked raises CheckedChanged when the value changes, so the CheckedChanged
        ' handlers below write the same value back to the editor.
        italic.Checked = Me.htmlEditor.Italic
        underline.Checked = Me.htmlEditor.Underline
        'Permitir cambio del combo si no está grabado el texto en cache
        If String.IsNullOrEmpty(Me.htmlEditor.FontName) = False AndAlso Me.htmlEditor.ElementoActual.InnerText <> "" Then
            'Hay texto
            fontComboBox.Text = Me.htmlEditor.FontName
        End If
        If Me.htmlEditor.FontSize > 0 Then
            ' Treats HtmlFontSize as one-based against the zero-based list, so size 3 selects the
            ' third item.
            fontSize.SelectedIndex = Me.htmlEditor.HtmlFontSize - 1
        End If
        bUL.Checked = Me.htmlEditor.ActivarListaDesordenada
        bOL.Checked = Me.htmlEditor.ActivarListaOrdenada
        ' The colour dialogs are kept in step with the editor so that they open on the colour
        ' currently in use.
        ColorDialogTexto.Color = Me.htmlEditor.FontColor
        textColor.ForeColor = Me.htmlEditor.FontColor
        ColorDialogFondo.Color = Me.htmlEditor.BackgroundColor
        backgroundColor.BackColor = Me.htmlEditor.BackgroundColor
        ' Chooses a readable caption colour for the background button. See LumaContrast.
        backgroundColor.ForeColor = LumaContrast(Me.htmlEditor.BackgroundColor)

        ' Exactly one alignment button ends up checked, and any value not listed falls back to
        ' left.
        Select Case Me.htmlEditor.TextAlign
            Case Align.Center
                leftAling.Checked = False
                centerAling.Checked = True
                rightAlign.Checked = False
                justifyAlign.Checked = False
            Case Align.Right
                leftAling.Checked = False
                centerAling.Checked = False
                rightAlign.Checked = True
                justifyAlign.Checked = False
            Case Align.Justify
                leftAling.Checked = False
                centerAling.Checked = False
                rightAlign.Checked = False
                justifyAlign.Checked = True
            Case Else
                leftAling.Checked = True
                centerAling.Checked = False
                rightAlign.Checked = False
                justifyAlign.Checked = False
        End Select

    End Sub

    ''' <summary>
    ''' Al pedir ayuda desde el editor
    ''' </summary>
    Private Sub htmlEditor_MostrarAyuda() Handles htmlEditor.MostrarAyuda
        MostrarAyuda()
    End Sub

    ''' <summary>
    ''' Al guardar desde editor
    ''' </summary>
    Private Sub htmlEditor_GuardarContenido() Handles htmlEditor.GuardarContenido
        ' The editor's own save and exit requests reuse the button handlers, so they share one
        ' path, including the exit confirmation.
        Call btnGuardar_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Al salir desde el editor
    ''' </summary>
    Private Sub htmlEditor_Salir() Handles htmlEditor.Salir
        Call btnSalir_Click(Nothing, Nothing)
    End Sub

    Private Sub bold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bold.CheckedChanged
        Me.htmlEditor.Bold = Me.bold.Checked
    End Sub

    Private Sub italic_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles italic.CheckedChanged
        Me.htmlEditor.Italic = Me.italic.Checked
    End Sub

    Private Sub underline_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles underline.CheckedChanged
        Me.htmlEditor.Underline = Me.underline.Checked
    End Sub

    ''' <summary>
    ''' Cambia la fuente
    ''' </summary>
    Private Sub fontComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles fontComboBox.SelectedIndexChanged

        If Me.fontComboBox.SelectedItem IsNot Nothing Then
            Me.htmlEditor.FontName = Me.fontComboBox.SelectedItem.ToString
        End If

    End Sub

    ''' <summary>
    ''' Cambiar tamaño fuente
    ''' </summary>
    Private Sub fontSize_ValueChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles _
        fontSize.SelectedValueChanged

        ' Fires on SelectedValueChanged, including when ActualizarEstadoControles sets
        ' SelectedIndex.
        Me.htmlEditor.FontSize = CType(Me.fontSize.SelectedItem, Integer)

    End Sub

    ''' <summary>
    ''' The list and alignment buttons handle Click rather than CheckedChanged. Setting Checked from
    ''' ActualizarEstadoControles therefore does not send a command back to the editor.
    ''' </summary>
    Private Sub bUL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bUL.Click
        Me.htmlEditor.ActivarListaDesordenada = Me.bUL.Checked
    End Sub

    Private Sub bOL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bOL.Click
        Me.htmlEditor.ActivarListaOrdenada = Me.bOL.Checked
    End Sub

    Private Sub clearFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearFormat.Click
        Me.htmlEditor.LimpiarFormato()

        ' After LimpiarFormato, the alignment, lists and colours are also set explicitly to left,
        ' no list, and black on white. The colour buttons are repainted directly to match.
        Me.htmlEditor.TextAlign = Align.Left

        Me.htmlEditor.ActivarListaDesordenada = False
        Me.htmlEditor.ActivarListaOrdenada = False

        Me.htmlEditor.FontColor = Color.Black
        Me.textColor.ForeColor = Color.Black
        Me.htmlEditor.BackgroundColor = Color.White
        Me.backgroundColor.BackColor = Color.White
        Me.backgroundColor.ForeColor = Color.Black
    End Sub

    Private Sub textColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textColor.Click
        ' The dialog result is not checked, so the dialog's current Color is applied whether the
        ' user accepts or cancels.
        ColorDialogTexto.ShowDialog()
        Me.htmlEditor.FontColor = ColorDialogTexto.Color
        Me.textColor.ForeColor = ColorDialogTexto.Color
    End Sub


    Private Sub backgroundColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        backgroundColor.Click

        Me.ColorDialogFondo.ShowDialog()
        Me.htmlEditor.BackgroundColor = Me.ColorDialogFondo.Color
        Me.backgroundColor.BackColor = Me.ColorDialogFondo.Color
        ' The caption colour follows the chosen background through LumaContrast.
        Me.backgroundColor.ForeColor = LumaContrast(Me.ColorDialogFondo.Color)
    End Sub

    Private Sub leftAling_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles leftAling.Click
        Me.htmlEditor.TextAlign = Align.Left
    End Sub

    Private Sub centerAling_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles centerAling.Click
        Me.htmlEditor.TextAlign = Align.Center
    End Sub

    Private Sub rightAlign_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rightAlign.Click
        Me.htmlEditor.TextAlign = Align.Right
    End Sub

    Private Sub justifyAlign_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles justifyAlign.Click
        Me.htmlEditor.TextAlign = Align.Justify
    End Sub

    ''' <summary>
    ''' Mostrar formulario que permite insertar campo asociado
    ''' </summary>
    Private Sub insertarCampoAsociado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        insertarCampoAsociado.Click

        ' Requires SetConfiguracion to have created the picker first.
        _frmCampoAsociado.ShowDialog()

    End Sub

    Private Sub frmCampoAsociado_InsertarCampo(ByVal Panel As zIImpresionElementos) Handles _
        _frmCampoAsociado.InsertarCampo

        ' The picker is closed and the editor document is refocused before the field is inserted.
        ' The controller turns the chosen panel into the markup that is passed to the editor.
        _frmCampoAsociado.Close()
        htmlEditor.DocumentFocus()
        htmlEditor.InsertarCampoAsociado(_controller.ObtenerCampoAsociado(Panel))

    End Sub

    Private Sub anchor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles enlaceHtml.Click

        'Insertamos un enlace
        Me.htmlEditor.InsertarEnlace()

    End Sub

    ''' <summary>
    ''' Protected so that derived forms can trigger the same save path.
    ''' </summary>
    Protected Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        'Acción al guardar
        Call AlGuardar()

    End Sub

    Protected Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        'Acción al salir
        If zInterCU.MessageBoxQuestion(Traduc(11503), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) <> Windows.Forms.DialogResult.No Then
            Me.Close()
        End If

    End Sub

    Private Sub btnSeparador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeparadorHorizontal.Click

        ' Inserts an HR element with empty content.
        Me.htmlEditor.InsertarHtml("HR", "")

    End Sub
#End Region

    ''' <summary>
    ''' F1 opens help, F5 saves and Escape exits, each through the same handlers as the buttons.
    ''' Every handled key is marked Handled.
    ''' </summary>
    Private Sub FormDisenyoHtmlBase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        'Ayuda
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            'Ayuda
            ayuda_Click(sender, e)
            e.Handled = True

        ElseIf e.KeyCode = System.Windows.Forms.Keys.F4 AndAlso e.Alt Then
            ' alt + F4. Modificamos el comportamiento, no queremos que se cierre el form con esta combinación.
            e.Handled = True

        ElseIf e.KeyCode = System.Windows.Forms.Keys.F5 Then
            ' Guardar
            Call btnGuardar_Click(sender, e)
            e.Handled = True

        ElseIf e.KeyCode = System.Windows.Forms.Keys.Escape Then
            ' Salir
            Call btnSalir_Click(sender, e)
            e.Handled = True

        End If

    End Sub

#Region "LumaContrast: Detecta"

    ''' <summary>
    ''' Declared WithEvents so that its InsertarCampo event reaches frmCampoAsociado_InsertarCampo.
    ''' It stays Nothing until SetConfiguracion creates it.
    ''' </summary>
    Private WithEvents _frmCampoAsociado As FormCampoAsociado

    Private _controller As ClsDisenyosHtml

    ''' <summary>
    ''' Protected so that derived forms can add their own tooltips.
    ''' </summary>
    Protected toolTipBotones As ToolTip

    ''' <summary>
    ''' Maps background brightness to a grey caption colour. Cases are tested in order, so any luma
    ''' above 135 has already been caught before the 115 To 135 range. White (luma 255) gives black
    ''' text and black (luma 0) gives white. Grey 128 gives (80,80,80), and pure red (luma 76) gives
    ''' (180,180,180).
    ''' </summary>
    Private Function LumaContrast(ByVal color As Color) As Color

        Select Case Luma(color)
            Case Is > 158 : Return Color.Black
            Case Is > 135 : Return Color.FromArgb(50, 50, 50)
            Case 115 To 135 : Return Color.FromArgb(80, 80, 80)
            Case Is > 96 : Return Color.FromArgb(135, 135, 135)
            Case Is > 60 : Return Color.FromArgb(180, 180, 180)
            Case Else : Return Color.White
        End Select

    End Function

    Private Function Luma(ByVal c As Color) As Integer
        ' Weighted brightness from 0 to 255 using integer weights 3, 6 and 1 out of 10. The Byte
        ' channels widen to Integer, so there is no overflow. For white, (765+1530+255)\10 = 255.
        Return ((c.R * 3) + (c.G * 6) + c.B) \ 10
    End Function

#End Region

    ''' <summary>
    ''' The help button, F1 and the editor's help request all end in MostrarAyuda.
    ''' </summary>
    Private Sub ayuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ayuda.Click

        MostrarAyuda()

    End Sub

    ''' <summary>
    ''' Empty by default, so help does nothing unless a derived form overrides this.
    ''' </summary>
    Protected Overridable Sub MostrarAyuda()
    End Sub

End Class
