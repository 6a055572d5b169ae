''' <summary>
''' Shows a modal warning dialog that either asks for a password before opening FormHerramientasSQL,
''' or, through Atencion_panico, acts as a plain accept-or-exit prompt with the password field
''' hidden. The constructor initializes Traducs before any Traduc lookup. Enter and Escape go to the
''' same handlers as the two buttons. Callers read the outcome as OK after acceptance and Cancel
''' after exit.
''' </summary>
Public Class FormAtencion
    Public Sub New()

        InitializeComponent()

        ' traduccir mensajes
        Call Traducs.Traducs.Inicializar()
        Call TraducirFormulario()

        Me.LabelMsgAviso.Text = Traducs.Traducs.Traduc(11813)
    End Sub

    ''' <summary>
    ''' Shows a new FormAtencion rather than this instance, and hides its password controls, so
    ''' Accept closes with OK without any check.
    ''' </summary>
    Public Function Atencion_panico() As DialogResult
        Dim resultado As DialogResult

        Using FA As New FormAtencion
            FA.PasswordTextBox.Visible = False
            FA.LabelPassword.Visible = False
            resultado = FA.ShowDialog
        End Using

        Return resultado
    End Function

    Private Sub FormAtencion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call AceptarBotonNaranja_Click(sender, e)
            Case Keys.Escape
                Call CancelarBotonNaranja_Click(sender, e)
        End Select
    End Sub

    Private Sub TraducirFormulario()
        Me.LabelAtencion.Text = Traducs.Traducs.Traduc(11809)
        Me.AceptarBotonNaranja.Text = Traducs.Traducs.Traduc(575) ' Aceptar
        Me.CancelarBotonNaranja.Text = "Salir"
        Me.LabelPassword.Text = Traducs.Traducs.Traduc(11810)  ' PASSWORD DE ACCESO:

    End Sub
    Private Sub CancelarBotonNaranja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarBotonNaranja.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AceptarBotonNaranja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AceptarBotonNaranja.Click
        If Me.PasswordTextBox.Visible Then
            ' A wrong entry shows message 4080, clears the box and leaves the dialog open for
            ' another try.
            If Me.PasswordTextBox.Text <> "<ACCESS_PASSWORD>" Then
                MessageBox.Show(Traducs.Traducs.Traduc(4080), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.PasswordTextBox.Text = ""
                Exit Sub
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' Hiding first keeps this dialog off screen while the tool runs modally.
                Me.Hide()
                Using FHS As New FormHerramientasSQL
                    FHS.ShowDialog()
                End Using
            End If

            ' Runs only after a right password, and closes the dialog only once the tool's dialog
            ' returns.
            Me.Close()
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class
