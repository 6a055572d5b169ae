' Lets the user pick one .xls file and three folders, copying each confirmed choice into its own
' text box. Each handler resets its dialog before showing it, and cancelling leaves the text box
' unchanged.
Partial Public Class ConfigImportZensalix4Form

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Me.FileOpenDialog.InitialDirectory = "C:"
        Me.FileOpenDialog.Filter = "Xls Files (*.xls) | *.xls"
        Me.FileOpenDialog.Multiselect = False
        ' Clearing the name keeps an earlier pick from being preselected.
        Me.FileOpenDialog.FileName = ""

        If FileOpenDialog.ShowDialog() = DialogResult.OK Then

            Me.FicheroRapportTextBox.Text = Me.FileOpenDialog.FileName
        End If
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles ArticulosBrowseButton.Click
        ' Three buttons share one folder dialog, so resetting its path stops the last button's
        ' choice from carrying over.
        Me.FolderSelectDialog.SelectedPath = "C:"

        If FolderSelectDialog.ShowDialog() = DialogResult.OK Then

            Me.ArticulosPathTextBox.Text = Me.FolderSelectDialog.SelectedPath
        End If
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles AlbaCBrowseButton.Click
        Me.FolderSelectDialog.SelectedPath = "C:"

        If FolderSelectDialog.ShowDialog() = DialogResult.OK Then

            Me.RutaAlbaCTextBox.Text = Me.FolderSelectDialog.SelectedPath
        End If
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        ' Same reset-and-show pattern, filling the Ofertas path.
        Me.FolderSelectDialog.SelectedPath = "C:"

        If FolderSelectDialog.ShowDialog() = DialogResult.OK Then

            Me.OfertasPathTextBox.Text = Me.FolderSelectDialog.SelectedPath
        End If
    End Sub

End Class
