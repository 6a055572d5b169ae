' A combo editor that starts white in both its enabled and disabled appearance and lets F11 open
' or close its drop-down list. Dispose clears the data bindings and disposes the appearance only
' once, tracked by disposedValue.
Imports System.ComponentModel

<DefaultBindingProperty("Value")>
Public Class TellaNoEditorCombo
    Inherits Infragistics.Win.UltraWinEditors.UltraComboEditor

    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()

        MyBase.BackColor = Color.White
        MyBase.Appearance.BackColor = Color.White
        MyBase.Appearance.BackColorDisabled = Color.White

    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        If e.KeyCode = Keys.F11 Then
            ' F11 toggles the list and any editor error is swallowed. The key press is suppressed
            ' even when no drop-down is supported, and F11 never reaches the base handler.
            Try
                If MyBase.Editor.SupportsDropDown Then
                    If MyBase.Editor.IsDroppedDown Then
                        MyBase.Editor.CloseUp()
                    Else
                        MyBase.Editor.DropDown()
                    End If
                End If
            Catch ex As Exception
            End Try
            e.SuppressKeyPress = True
        Else
            MyBase.OnKeyDown(e)
        End If
    End Sub


#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Call zLiberarRecursos()
        End If
        Me.disposedValue = True
        'Diverso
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
