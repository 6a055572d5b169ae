''' <summary>
''' Collects an instance name and a port, rejects a port that is not a positive integer, then calls
''' CambiaPuertoIPALL and shows any non-empty message it returns.
''' </summary>
Public Class FormPrincipal

    Private Sub txtSalir_Click(sender As Object, e As EventArgs) Handles txtSalir.Click
        Me.Close()

    End Sub

    Private Sub btnIPALL_Click(sender As Object, e As EventArgs) Handles btnIPALL.Click
        Dim sNombreInstanciaSQL As String = Me.txtInstancia.Text.Trim()
        Dim Puerto As Integer = 0
        ' Text such as "abc", "0" or "-5" stops here before the service is touched.
        If Not Integer.TryParse(Me.txtIPALL.Text, Puerto) OrElse Puerto <= 0 Then
            MessageBox.Show("VALOR INCORRECTO", "¡ERROR!", MessageBoxButtons.OK)
            Return
        End If
        Dim sMensajeError As String = CambiaPuertoIPALL(sNombreInstanciaSQL, Puerto)
        If sMensajeError <> "" Then
            MessageBox.Show(sMensajeError, "¡ERROR!", MessageBoxButtons.OK)
        End If

    End Sub

End Class
