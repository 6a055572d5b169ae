''' <summary>
''' Shows a message in a modal window: the shared entry creates the form, sets and repaints its
''' label, blocks in ShowDialog until OK closes it, then disposes it.
''' </summary>
Public Class FormAvisoPerifericos
    Public Shared Sub MostrarMensaje(Mensaje As String)
        Using Ventana As New FormAvisoPerifericos()
            Ventana.zMostrarMensaje(Mensaje)
        End Using
    End Sub

    Protected Sub zMostrarMensaje(Mensaje As String)
        Me.BringToFront()
        Me.LabelEstado.Text = Mensaje
        Me.LabelEstado.Refresh()
        Application.DoEvents()

        Me.ShowDialog()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
