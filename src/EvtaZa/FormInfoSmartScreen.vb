''' <summary>
''' Aviso del filtro SmartScreen: el sistema puede bloquear los programas de la instalación.
''' SÍ continúa (Yes); CANCELAR (Cancel) deja la comprobación sin superar. Cerrar la ventana
''' responde Yes, como en los demás avisos del instalador.
''' </summary>
Public Class FormInfoSmartScreen
    Inherits Form

    Private R As DialogResult
    Private WithEvents cmdYes As New Button With {.Text = "CONTINUAR", .Width = 140, .Height = 40}
    Private WithEvents cmdCancel As New Button With {.Text = "CANCELAR", .Width = 140, .Height = 40}

    Public Sub New()
        Text = "FILTRO SMARTSCREEN"
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(460, 200)
        Dim lblAviso As New Label With {
            .Text = "EL FILTRO SMARTSCREEN DE WINDOWS PUEDE BLOQUEAR LOS PROGRAMAS DE LA INSTALACIÓN. SI APARECE SU AVISO, PULSE ""MÁS INFORMACIÓN"" Y ""EJECUTAR DE TODAS FORMAS"".",
            .Dock = DockStyle.Top, .Height = 120}
        cmdYes.Location = New Point(60, 140)
        cmdCancel.Location = New Point(260, 140)
        Controls.AddRange({lblAviso, cmdYes, cmdCancel})
    End Sub

    Public Function PreguntarUsuario(ByVal FPadre As Form) As DialogResult
        R = DialogResult.Yes
        Me.ShowDialog(FPadre)
        Return R
    End Function

    Private Sub cmdYes_Click(sender As Object, e As EventArgs) Handles cmdYes.Click
        R = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        R = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
