''' <summary>
''' Notification window that collects messages, possibly sent from other threads, and records how
''' the user closed it. Clicking anywhere on the form hides it with Responder set to False. The
''' reply button hides it with Responder set to True. Both clear the text so the next message starts
''' fresh. Each visibility change raises it above other windows.
''' </summary>
Public Class FormNotificacion

    Private mResponder As Boolean

    Private Sub pulsado_Click(sender As Object, e As EventArgs) Handles Me.Click, _
        PictureBox1.Click, Label1.Click, LabelMsg.Click, Panel1.Click
        mResponder = False
        Me.Hide()
        LabelMsg.Text = ""
    End Sub

    Public Sub establecerMensaje(ByVal msg As String)
        If Me.InvokeRequired Then
            ' Invoke runs the append on the form's UI thread and blocks the caller until it
            ' finishes, so messages keep their order.
            Me.Invoke(Sub(m As String)

                          ' Empty text means this is the first message since the last hide, so no
                          ' leading line break is added.
                          If LabelMsg.Text = "" Then
                              LabelMsg.Text = m
                          Else
                              LabelMsg.Text += vbNewLine & m
                          End If
                      End Sub, msg)

        Else
            If LabelMsg.Text = "" Then
                LabelMsg.Text = msg
            Else
                LabelMsg.Text += vbNewLine & msg
            End If
        End If
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)

        Me.Icon = My.Resources.iconosmconectado

        Me.Text = Traducs.Traducs.Traduc(14174)
        Label1.Text = Me.Text
        Me.StartPosition = FormStartPosition.CenterParent
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        MyBase.OnVisibleChanged(e)
        ' Setting TopMost off and back on pushes the window to the top again on every show or
        ' hide.
        TopMost = False
        TopMost = True
        Me.BringToFront()
        Me.Invalidate()
    End Sub

    Public ReadOnly Property Responder() As Boolean
        Get
            Return mResponder
        End Get
    End Property

    Private Sub ButtonResponder_Click(sender As Object, e As EventArgs) Handles ButtonResponder.Click
        mResponder = True
        Me.Hide()
        LabelMsg.Text = ""
    End Sub
End Class
