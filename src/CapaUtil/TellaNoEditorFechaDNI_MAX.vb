''' <summary>
''' A date editor with a white background in its enabled and disabled appearance. On entering edit
''' mode it puts the caret at the start and selects all the text, ignoring any inner editor error
''' before raising the base event. Dispose clears the data bindings and disposes the appearance only
''' on the first call, tracked by disposedValue, while the base Dispose runs on every call.
''' </summary>
Public Class TellaNoEditorFechaDNI_MAX
    Inherits Infragistics.Win.UltraWinEditors.UltraDateTimeEditor

    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()

    End Sub

    Protected Overrides Sub OnCreateControl()
        MyBase.Appearance.BackColor = Color.White
        MyBase.Appearance.BackColorDisabled = Color.White
        MyBase.OnCreateControl()
    End Sub

    Protected Overrides Sub OnAfterEnterEditMode(sender As Object, args As EventArgs)
        Try
            If MyBase.DateTimeEditor.IsInEditMode Then
                MyBase.DateTimeEditor.SelectionStart = 0
                MyBase.DateTimeEditor.SelectAll()
                MyBase.DateTimeEditor.SelectionStart = 0
            End If
        Catch ex As Exception
        End Try
        MyBase.OnAfterEnterEditMode(sender, args)
    End Sub


#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Call zLiberarRecursos()
        End If
        Me.disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        'Diverso

        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If

        If MyBase.Appearance IsNot Nothing Then
            MyBase.Appearance.Dispose()
            MyBase.Appearance = Nothing
        End If
    End Sub

#End Region

End Class
