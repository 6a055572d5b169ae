''' <summary>
''' Maps keys to actions: on F7 it looks for a type in this assembly and namespace named after the
''' focused control, then either moves focus with Tab or presses the exit button, depending on that
''' lookup and the control's Tag; Escape always presses the exit button.
''' </summary>
Public Class SecureConnectionForm

    Private WithEvents Foco As CapaUtil.zClsFoco
    Private estado As Integer

    Private Sub FormConexionSegura_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Dim ls_Object As System.Type = Nothing

        Select Case e.KeyCode
            Case Keys.F7
                Try
                    ls_Object = CrearNombreForm(Me.ActiveControl.Name)

                    If ls_Object Is Nothing Then
                        ExitButton.PerformClick()
                    Else

                        ' A non-numeric Tag makes CInt throw, and the Catch then only tabs
                        ' forward.
                        If CInt(Me.ActiveControl.Tag) = 2 Then
                            SendKeys.Send("{TAB}")
                            ExitButton.PerformClick()
                        Else
                            SendKeys.Send("{TAB}")
                        End If
                    End If

                Catch
                    SendKeys.Send("{TAB}")
                End Try

                ' Marks the key as handled.
                e.Handled = True

            Case Keys.Escape
                ExitButton.PerformClick()
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' The screen of this assembly named after a control, Nothing when there is none.
    ''' </summary>
    Private Function CrearNombreForm(ByVal NombreControl As String) As System.Type
        ' The lookup ignores case and returns Nothing instead of throwing.
        Return Me.GetType().Assembly.GetType(Me.GetType().Namespace & "." & NombreControl, False, True)
    End Function

End Class
