' Dialog that reports a choice through DialogResult: the down arrow closes it with No, the up
' arrow with Yes, and Cancel and Accept close it without setting a result here.
Imports CapaUtil
Imports CapaRecursos

Public Class DoubleVatArticlesForm

    Private Sub DoubleVatArticlesForm_Load() Handles Me.Load
        With Me
            .StartPosition = FormStartPosition.CenterScreen
        End With
    End Sub

    Private Sub ArrowDownButton_AlHacerClick() Handles ArrowDownButton.Click
        ' The result is set before Close so a caller that shows the form modally can read it once
        ' the form shuts.
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub ArrowUpButton_AlHacerClick() Handles ArrowUpButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub CancelButton_AlHacerClick() Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub AcceptButton_AlHacerClick() Handles AcceptButton.Click
        Me.Close()
    End Sub
End Class
