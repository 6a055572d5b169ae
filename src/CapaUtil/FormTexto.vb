' Edits one print-layout text element: Load copies the element's text, font, colour, alignment and
' multiline mode into the controls, the user changes them, and AplicarCambios validates and writes
' them back. PaneldeEdicion must be set before the form is shown, because Load reads PanelR
' without checking for Nothing. limite must be set before single-line text can be applied: the
' default empty rectangle contains no measured text, so the fit check fails. ButtonCambiar applies
' and stays open, while ButtonAplicarYSalir closes only when AplicarCambios returns True.
Imports Traducs.Traducs


Public Class FormTexto
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' The element being edited, shared by Load, the font button and AplicarCambios, all of which
    ''' read or write it directly.
    ''' </summary>
    Private PanelR As zIImpresionElementos = Nothing
    Private FuenteCambiada As Boolean
    ''' <summary>
    ''' Holds only a size with origin (0,0), and is compared against the element's border location
    ''' in AplicarCambios.
    ''' </summary>
    Private limites As Rectangle = Nothing
    Private mAlturaInicialTextbox As Integer = 37
    Public Sub New()
        ' Llamada necesaria al diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.ShowApply = False
        Me.FontDialog1.ShowEffects = True
        TraducirFormulario()
    End Sub


    Public Property limite As Rectangle
        Get
            Return Me.limites
        End Get
        Set(value As Rectangle)
            ' For example, a value of (50,20,300,40) is stored as (0,0,300,40).
            Me.limites = New Rectangle(New Point(0, 0), value.Size) 'para no guardar ubicacion, al final no es necesario sino habria que ajustarlo al mover
        End Set
    End Property

    Public Property PaneldeEdicion As zIImpresionElementos
        Get
            Return PanelR
        End Get
        Set(value As zIImpresionElementos)
            PanelR = value
        End Set
    End Property

    Private Sub ButtonCambiar_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCambiar.Click
        AplicarCambios()
    End Sub

    ''' <summary>
    ''' Returns False without changing the element when there is no element, the text is empty, or
    ''' single-line text does not fit. Otherwise it writes the mode, alignment, text, font and
    ''' colour, and returns True.
    ''' </summary>
    Private Function AplicarCambios() As Boolean
        If PanelR Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11288), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Return False
        End If
        If String.IsNullOrEmpty(TextBoxTexto.Text) Then
            zInterCU.MessageBoxOk(Traduc(11309), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Return False
        End If

        If Not Me.CheckBoxMultilinea.Checked Then
            Dim texto As String = TextBoxTexto.Text
            ' Measures with the dialog font, not the textbox font. The rectangle starts at the
            ' element's current location: with limites (0,0,200,50), a location of (150,10) and a
            ' measured size of 80x20, the right edge is 230, which exceeds 200, so the text is
            ' rejected.
            Dim gr As Graphics = Me.CreateGraphics
            Dim rectangulo As New Rectangle(PanelR.zBordes.Location, gr.MeasureString(texto, FontDialog1.Font).ToSize)
            gr.Dispose()
            ' The fit is checked before anything is written, so a failed fit leaves the element as
            ' it was.
            If Not limites.Contains(rectangulo) Then
                zInterCU.MessageBoxOk(Traduc(11311), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Return False
            End If
        End If

        ' Unchecked multiline gives NoMultiLine, and Automatico gives MultiLineAutomatico.
        ' Otherwise the mode becomes MultiLine, unless the element is already Rft, which is kept.
        If Not Me.CheckBoxMultilinea.Checked Then
            PanelR.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine
        Else
            If Me.CheckBoxAutomatico.Checked Then
                PanelR.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.MultiLineAutomatico
            Else
                If PanelR.zTipoMultiline <> zModImpresionDeclaracions.enumTipoMultiline.Rft Then
                    PanelR.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.MultiLine
                End If
            End If
        End If
        ' The option set's value is cast straight to the enum, so its item values must match
        ' enumAlineacionTexto.
        PanelR.zAlineacionTexto = CType(UltraOptionSetAlineacion.Value, zModImpresionDeclaracions.enumAlineacionTexto)
        PanelR.zTexto = TextBoxTexto.Text
        With PanelR
            .zFuente = FontDialog1.Font
            .zColorFuente = FontDialog1.Color
        End With
        Return True
    End Function

    Private Sub ButtonFuente_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFuente.Click
        If PanelR Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11288), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If
        ' The dialog keeps the chosen font and colour, and AplicarCambios later copies them to the
        ' element; the textbox only previews them.
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            FuenteCambiada = True
            Me.TextBoxTexto.Font = FontDialog1.Font
            Me.TextBoxTexto.ForeColor = FontDialog1.Color
        End If
    End Sub

    Private Sub FormTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FuenteCambiada = False
        mAlturaInicialTextbox = 37
        FontDialog1.Font = PanelR.zFuente
        FontDialog1.Color = PanelR.zColorFuente
        TextBoxTexto.Text = PanelR.zTexto
        TextBoxTexto.Font = PanelR.zFuente
        TextBoxTexto.ForeColor = PanelR.zColorFuente
        ' A fully transparent background (alpha 0) is shown as white so the text stays visible in
        ' the textbox.
        If PanelR.zColorFondo.A = 0 Then
            TextBoxTexto.BackColor = Color.White
        Else
            TextBoxTexto.BackColor = PanelR.zColorFondo
        End If
        UltraOptionSetAlineacion.Value = CShort(PanelR.zAlineacionTexto)
        ' An element tied to a field key gets a read-only textbox and shows the automatic option;
        ' otherwise that option is hidden.
        CheckBoxAutomatico.Visible = Not String.IsNullOrEmpty(PanelR.zKeyCampoAsociado)
        CheckBoxMultilinea.Checked = (PanelR.zTipoMultiline <> zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine)
        If CheckBoxMultilinea.Checked Then
            CheckBoxAutomatico.Checked = (PanelR.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.MultiLineAutomatico)
        End If
        CheckBoxAutomatico.Enabled = CheckBoxMultilinea.Checked
        ' The textbox is multiline only in manual multiline mode; automatic mode keeps a
        ' single-line box.
        TextBoxTexto.Multiline = (Not CheckBoxAutomatico.Checked AndAlso CheckBoxMultilinea.Checked)
        TextBoxTexto.ReadOnly = Not String.IsNullOrEmpty(PanelR.zKeyCampoAsociado)
        TextBoxTexto.SelectAll()
        ' For Rft elements, alignment and multiline editing are disabled, and AplicarCambios keeps
        ' the Rft mode.
        If PanelR.zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.Rft Then
            Me.GroupBoxAlineacion.Enabled = False
            Me.GroupBoxMultilinea.Enabled = False
        End If
    End Sub

    Private Sub Form_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt And e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    Private Sub ButtonSalir_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSalir.Click
        Me.Close()
    End Sub

    Private Sub ButtonAplicarYSalir_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAplicarYSalir.Click
        If AplicarCambios() Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the chosen alignment in the textbox preview; any value other than left or centred
    ''' gives right.
    ''' </summary>
    Private Sub UltraOptionSetAlineacion_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraOptionSetAlineacion.ValueChanged
        Select Case CType(UltraOptionSetAlineacion.Value, zModImpresionDeclaracions.enumAlineacionTexto)
            Case zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
                TextBoxTexto.TextAlign = HorizontalAlignment.Left
            Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                TextBoxTexto.TextAlign = HorizontalAlignment.Center
            Case Else
                TextBoxTexto.TextAlign = HorizontalAlignment.Right
        End Select
    End Sub

    ''' <summary>
    ''' Switching multiline on clears the automatic option, so the starting mode is manual.
    ''' Switching it off only disables the option, which AplicarCambios then ignores.
    ''' </summary>
    Private Sub CheckBoxMultilinea_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMultilinea.CheckedChanged
        TextBoxTexto.Multiline = CheckBoxMultilinea.Checked
        CheckBoxAutomatico.Enabled = CheckBoxMultilinea.Checked
        If CheckBoxMultilinea.Checked Then
            CheckBoxAutomatico.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule as Load, so the textbox is multiline only when multiline is checked and
    ''' automatic is not.
    ''' </summary>
    Private Sub CheckBoxAutomatico_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAutomatico.CheckedChanged
        TextBoxTexto.Multiline = (Not CheckBoxAutomatico.Checked AndAlso CheckBoxMultilinea.Checked)
    End Sub

    ''' <summary>
    ''' Called from the constructor after InitializeComponent, since it sets control texts. It
    ''' expects the alignment option set to have at least three items. The title and the text group
    ''' share one translation key.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        With UltraOptionSetAlineacion
            .Items(0).DisplayText = Traduc(10925)
            .Items(1).DisplayText = Traduc(10976)
            .Items(2).DisplayText = Traduc(10922)
        End With
        GroupBoxAlineacion.Text = Traduc(10918)
        ButtonCambiar.Text = Traduc(2682)
        ButtonAplicarYSalir.Text = Traduc(11299)
        CheckBoxAutomatico.Text = Traduc(11300)
        ButtonFuente.Text = Traduc(10924)
        CheckBoxMultilinea.Text = Traduc(11301)
        ButtonSalir.Text = Traduc(608)
        GroupBoxTexto.Text = Traduc(7385)
        Me.Text = Traduc(7385)
    End Sub
End Class
