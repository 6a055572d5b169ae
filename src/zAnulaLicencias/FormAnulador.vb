''' <summary>
''' Launches a companion executable from this application's own folder with the argument
''' "&lt;AnulaLic&gt;", then ends the whole application, while the exit option just closes the form.
''' The executable is chosen by whether the folder path contains "hotel", ignoring case.
''' </summary>
Public Class FormAnulador

    Protected Overrides Sub OnLoad(e As EventArgs)
        Me.Icon = My.Resources.anulalic
        MyBase.OnLoad(e)
    End Sub

    Private Sub cmdContinuar_Click(sender As Object, e As EventArgs) Handles cmdContinuar.Click
        ' Errors are reported inside the call, so the application still closes and ends even when
        ' the launch fails.
        ProcesoAnulacion()
        Me.Close()
        End
    End Sub

    Private Sub cmsSalir_Click(sender As Object, e As EventArgs) Handles cmsSalir.Click
        Me.Close()
    End Sub

    Private Sub ProcesoAnulacion()
        Try

            Dim Motor = "\TpvNet.exe"
            ' For example, a folder named "Hotel" lowercases to contain "hotel", so
            ' "\Hotel-Net.exe" is used.
            If My.Application.Info.DirectoryPath.ToLower.Contains("hotel") Then Motor = "\Hotel-Net.exe"

            Dim RutaMotor = My.Application.Info.DirectoryPath & Motor
            If Not My.Computer.FileSystem.FileExists(RutaMotor) Then
                MessageBox.Show("NO SE ENCUENTRA EL MOTOR DE ANULACIÓN", "¡ A T E N C I Ó N !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' Does not wait for the started program.
            Process.Start(RutaMotor, "<AnulaLic>")

        Catch ex As Exception
            MessageBox.Show("SE HA PRODUCIDO UN ERROR INESPERADO", "¡ A T E N C I Ó N !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
