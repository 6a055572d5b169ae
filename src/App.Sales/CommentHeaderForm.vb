' Opens a modal dialog prefilled with three comment strings and writes their trimmed upper-case
' text back to the caller only if the accept button closed it.
Partial Public Class CommentHeaderForm
    ''' <summary>
    ''' Set to True only by the accept handler and read after ShowDialog returns.
    ''' </summary>
    Private oObtenerResutlado As Boolean
    Friend Shared Function ObtenerComentarios(ByRef _Co1 As String,
                                              ByRef _Co2 As String,
                                              ByRef _Co3 As String) As Boolean
        Dim oForm As CommentHeaderForm
        Dim oResultado As Boolean = False
        Try
            oForm = New CommentHeaderForm
            ' Starting at False means any other way of closing, such as the cancel button or the
            ' window's close box, counts as cancel.
            oForm.oObtenerResutlado = False

            oForm.Comment1Box.Text = _Co1
            oForm.Comment2Box.Text = _Co2
            oForm.Comment3Box.Text = _Co3

            oForm.ShowDialog()

            oResultado = oForm.oObtenerResutlado
            ' On cancel the caller's strings keep their original values.
            If oResultado Then
                _Co1 = Trim(UCase(oForm.Comment1Box.Text))
                _Co2 = Trim(UCase(oForm.Comment2Box.Text))
                _Co3 = Trim(UCase(oForm.Comment3Box.Text))
            End If

            oForm.Close()
            oForm.Dispose()
        Catch ex As Exception
        End Try
        ' An exception raised before the flag is read leaves the result False.
        Return oResultado
    End Function
    Private Sub ButtonBlancoCCancelar_Click(sender As System.Object, e As System.EventArgs) Handles CancelButton.Click
        Me.oObtenerResutlado = False
        Me.Close()
    End Sub
    Private Sub ButtonBlancoCAceptar_Click(sender As System.Object, e As System.EventArgs) Handles AcceptButton.Click
        oObtenerResutlado = True
        Me.Close()
    End Sub
End Class
