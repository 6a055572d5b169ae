''' <summary>
''' Closes itself on Exit, and on Browse shows a folder picker, copying the chosen path into
''' BackupPathEditor.
''' </summary>
Public Class ConfigTransferForm

    Private Sub btn_salir_Click(sender As Object, e As EventArgs) Handles ExitButton.Click

        Me.Close()

    End Sub

    Private Sub btn_directorio_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click

        Dim result As DialogResult
        result = BackupFolderDialog.ShowDialog

        ' Cancelling keeps the previous path text.
        If result = Windows.Forms.DialogResult.OK Then
            BackupPathEditor.Text = (CStr(BackupFolderDialog.SelectedPath))
        End If

    End Sub
End Class
