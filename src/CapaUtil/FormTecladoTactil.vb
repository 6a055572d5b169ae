''' <summary>
''' Lets the user type text on a touch keyboard in a modal form and returns that text. Seleccionar
''' loads the title, the starting text and a password character into the Teclado control, then shows
''' the form. The keyboard events, and the Enter and Escape keys, all go through Aceptar or
''' Cancelar. These set the result fields and hide the form. The two write-only properties adjust
''' the control's editor and take effect when set before Seleccionar.
''' </summary>
Public Class FormTecladoTactil

    Private SeleccionTexto As String
    Private CancelarSeleccion As Boolean

    Public Sub Seleccionar(ByRef Texto As String, ByRef Cancel As Boolean, ByVal Titulo As String, Optional ByVal PasswordChar As Char = Nothing)

        SeleccionTexto = ""
        CancelarSeleccion = False

        ' The title is shown only when it isn't blank. For example, "  " trims to "" and hides it.
        Teclado.zVisualizarTitulo = (Titulo.Trim <> "")

        Teclado.zTitulo = Titulo.Trim
        Teclado.Text = Texto
        Teclado.UltraTextEditorTexto.PasswordChar = PasswordChar
        zInterCU.MostrarFormulario(Me, Nothing)

        ' After a cancel, Texto is overwritten with "" and not left at its starting value, because
        ' SeleccionTexto was reset at the start.
        Texto = SeleccionTexto
        Cancel = CancelarSeleccion
    End Sub

    Public WriteOnly Property MaxEntradaTextoLength() As Integer
        Set(ByVal Value As Integer)
            Teclado.UltraTextEditorTexto.MaxLength = Value
        End Set
    End Property

    Public WriteOnly Property MaxEntradaTextoCharacterCasing() As CharacterCasing
        Set(ByVal Value As CharacterCasing)
            Teclado.UltraTextEditorTexto.CharacterCasing = Value
        End Set
    End Property

    Private Sub FormTpvTecladoTactil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub FormTpvTecladoTactil_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Alt+F4 is marked handled and returns before the Escape and Enter checks run.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
            Exit Sub
        End If

        If e.KeyCode = Keys.Escape Then Cancelar()
        ' Enter accepts whatever the control holds at that moment, the same as the control's own
        ' accept event.
        If e.KeyCode = Keys.Enter Then Aceptar(Teclado.Text)
    End Sub

    Private Sub Teclado_CadenaAceptada(ByVal Cadena As String, ByVal tecla As zTeclaBase) Handles Teclado.CadenaAceptada
        Aceptar(Cadena)
    End Sub

    Private Sub Teclado_EntradaCancelada(ByVal teclaPulsada As zTeclaBase) Handles Teclado.EntradaCancelada
        Cancelar()
    End Sub

    Private Sub Cancelar()
        CancelarSeleccion = True
        Me.Hide()
    End Sub

    Private Sub Aceptar(ByVal Cadena As String)
        SeleccionTexto = Cadena
        CancelarSeleccion = False
        Me.Hide()
    End Sub

    Private Sub FormTpvTecladoTactil_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Moves focus into the text box once the form is visible, so typed keys go straight into
        ' the text.
        Teclado.zFocoEnTexto()
    End Sub
End Class
