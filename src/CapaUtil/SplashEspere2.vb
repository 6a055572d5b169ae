' Shows a waiting form with a message, running calls from other threads on the UI thread. It
' forces immediate repaints with Refresh and Application.DoEvents so the form updates even while
' the caller keeps the message loop busy. zOcultar hides it the same way.
Imports Traducs.Traducs
Public Class SplashEspere2

    Sub zMostrar(Mensaje As String)
        ' The whole update is marshalled to the UI thread.
        If InvokeRequired Then
            Invoke(Sub()
                       zMostrar(Mensaje)
                   End Sub)
            Return
        Else
            Label1.Text = Mensaje
            Label1.Refresh()
        End If

        Me.BringToFront()

        If Not Me.Visible Then Me.Show()

        Me.Refresh()

        System.Windows.Forms.Application.DoEvents()
    End Sub

    Sub zMostrar()
        Dim m As String
        m = Traduc(3343) & vbCrLf & vbCrLf & Traduc(6845)

        zMostrar(m)
    End Sub

    Sub zOcultar()
        Me.Hide()

        Me.Refresh()

        System.Windows.Forms.Application.DoEvents()

    End Sub
End Class
