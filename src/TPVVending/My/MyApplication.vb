Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The terminal starts only once its application, connection and vending set-up load; the
        ''' reason it can't is shown and the program ends.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim Fallo As String = RuntimeState.Iniciar()
            If Fallo <> "" Then
                MessageBox.Show(Fallo, "TPV Vending", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
            End If
        End Sub

    End Class

End Namespace
