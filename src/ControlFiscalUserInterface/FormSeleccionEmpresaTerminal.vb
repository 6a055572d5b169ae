' Terminal picker that the multi-company configuration screens open to add a company but no file
' holds, written from its callers: it asks for the terminal number and whether to go on.
Public Class FormSeleccionEmpresaTerminal
    Inherits System.Windows.Forms.Form

    Private Terminal As New NumericUpDown With {.Minimum = 1, .Maximum = 9999, .Value = 1, .Location = New Point(120, 16), .Width = 100}
    Private WithEvents cmdAceptar As New Button With {.Text = "Aceptar", .Location = New Point(60, 56)}
    Private WithEvents cmdCancelar As New Button With {.Text = "Cancelar", .Location = New Point(150, 56)}
    Private _HePulsadoAceptar As Boolean

    Public Sub New()
        Me.Text = "Terminal de la empresa"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ClientSize = New Size(260, 96)
        Me.Controls.Add(New Label With {.Text = "Terminal:", .Location = New Point(16, 18), .AutoSize = True})
        Me.Controls.AddRange({Terminal, cmdAceptar, cmdCancelar})
        Me.AcceptButton = cmdAceptar
        Me.CancelButton = cmdCancelar
    End Sub

    Public Function Seleccionar() As (TerminalSeleccionado As Integer, Continuar As Boolean)
        _HePulsadoAceptar = False
        Me.ShowDialog()
        Return (CInt(Terminal.Value), _HePulsadoAceptar)
    End Function

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        _HePulsadoAceptar = True
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
End Class
