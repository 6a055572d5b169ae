''' <summary>
''' Lists process names in a modal dialog and returns the user's Yes, No or Cancel choice.
''' PreguntarUsuario fills the label and then blocks in ShowDialog; each button handler stores its
''' answer in R before closing, and that value is returned.
''' </summary>
Public Class FormProcesosInternosControl
    Private R As DialogResult

    Public Function PreguntarUsuario(ByVal FPadre As Form, ByVal Lista As List(Of String)) As DialogResult
        ' Yes is the default, so closing the window without pressing a button returns Yes.
        R = DialogResult.Yes

        Dim Texto As String = ""
        For Each Linea As String In Lista
            If Texto <> "" Then Texto &= vbNewLine
            Texto &= Linea
        Next
        Me.lblProcesos.Text = Texto

        Me.ShowDialog(FPadre)

        Return R
    End Function

    Private Sub cmdYes_Click(sender As Object, e As EventArgs) Handles cmdYes.Click
        R = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdNO_Click(sender As Object, e As EventArgs) Handles cmdNO.Click
        R = DialogResult.No
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        R = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
