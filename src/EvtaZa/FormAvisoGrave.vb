''' <summary>
''' Modal warning dialog with Yes and Cancel buttons. Mostrar creates the form in a Using block, so
''' it is disposed after ShowDialog returns. R starts as Yes, so closing the window without pressing
''' a button also returns Yes.
''' </summary>
Public Class FormAvisoGrave

    Private R As DialogResult

    Public Shared Function Mostrar(ByVal FPadre As Form, ByVal aviso As String, ByVal titulo As String) As DialogResult
        Using F As New FormAvisoGrave
            Return F.MostrarInterno(FPadre, aviso, titulo)
        End Using
    End Function
    Public Function MostrarInterno(ByVal FPadre As Form, ByVal nombreCF As String, ByVal titulo As String) As DialogResult
        R = DialogResult.Yes

        lblAvisoB.Text = nombreCF
        lblTitulo.Text = titulo

        Me.ShowDialog(FPadre)

        Return R

    End Function

    Private Sub cmdYES_Click(sender As Object, e As EventArgs) Handles cmdYES.Click
        R = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        R = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
