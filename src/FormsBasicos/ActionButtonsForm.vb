''' <summary>
''' Base dialog whose designer part declares three action buttons, a label and a panel.
''' </summary>
Public Class ActionButtonsForm
    Inherits CapaUtil.FormBaseVisual

    Private _result As Integer
    Private _flag1 As Boolean
    Private _flag2 As Boolean
    Private _flag3 As Boolean
    Private _flag4 As Boolean
    Private _flag5 As Boolean

    ''' <summary>
    ''' Asks how a change is carried to the terminal profiles and leaves the answer in Opcion: the
    ''' first button gives 1 (no profile is changed), the second 2 (the user picks the profiles) and
    ''' the third 3 (every linked profile). Closing the dialog without a button leaves Opcion as the
    ''' caller passed it. The five flags are kept with the form as they are passed.
    ''' </summary>
    Public Sub SeleccionarAsignacionPerfil(ByRef Opcion As Integer, ByVal Flag1 As Boolean, ByVal Flag2 As Boolean, ByVal Flag3 As Boolean, ByVal Flag4 As Boolean, ByVal Flag5 As Boolean)
        _flag1 = Flag1
        _flag2 = Flag2
        _flag3 = Flag3
        _flag4 = Flag4
        _flag5 = Flag5
        _result = Opcion
        ShowDialog()
        Opcion = _result
    End Sub

    Private Sub Botones_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FirstButton.Click, SecondButton.Click, ThirdButton.Click
        If sender Is SecondButton Then
            _result = 2
        ElseIf sender Is ThirdButton Then
            _result = 3
        Else
            _result = 1
        End If
        Close()
    End Sub
End Class
