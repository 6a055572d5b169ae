' Prompt that the submissions viewer opens for an orphan invoice (one with no signed record) but no
' file holds, written from its caller: it asks for series, number and terminal and whether to go on.
Public Class FormSeleccionFacturaHuerfana
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are plain text boxes, so nothing here checks that the number or the terminal is
    ''' numeric. Callers get the trimmed text as typed.
    ''' </summary>
    Private Serie As New TextBox With {.Location = New Point(100, 14), .Width = 140}
    Private Numero As New TextBox With {.Location = New Point(100, 44), .Width = 140}
    Private Terminal As New TextBox With {.Location = New Point(100, 74), .Width = 140}
    Private WithEvents cmdAceptar As New Button With {.Text = "Aceptar", .Location = New Point(60, 112)}
    Private WithEvents cmdCancelar As New Button With {.Text = "Cancelar", .Location = New Point(150, 112)}
    ''' <summary>
    ''' Only cmdAceptar_Click sets this. Escape, through CancelButton, and the close box both leave
    ''' it False.
    ''' </summary>
    Private _HePulsadoAceptar As Boolean

    Public Sub New()
        Me.Text = "Factura huérfana"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ClientSize = New Size(270, 150)
        Me.Controls.Add(New Label With {.Text = "Serie:", .Location = New Point(16, 17), .AutoSize = True})
        Me.Controls.Add(New Label With {.Text = "Número:", .Location = New Point(16, 47), .AutoSize = True})
        Me.Controls.Add(New Label With {.Text = "Terminal:", .Location = New Point(16, 77), .AutoSize = True})
        Me.Controls.AddRange({Serie, Numero, Terminal, cmdAceptar, cmdCancelar})
        ' With AcceptButton set, pressing Enter in any of the text boxes clicks Aceptar and runs
        ' its handler.
        Me.AcceptButton = cmdAceptar
        Me.CancelButton = cmdCancelar
    End Sub

    ''' <summary>
    ''' Item1 to Item3 are the series, number and terminal, and Item4 tells whether Aceptar was
    ''' pressed. The texts come back even after a cancel, so callers must check Item4 first.
    ''' </summary>
    Public Function Seleccionar() As Tuple(Of String, String, String, Boolean)
        _HePulsadoAceptar = False
        Me.ShowDialog()
        Return Tuple.Create(Serie.Text.Trim, Numero.Text.Trim, Terminal.Text.Trim, _HePulsadoAceptar)
    End Function

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        _HePulsadoAceptar = True
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
End Class
