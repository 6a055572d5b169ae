' Brings the already open main window to the front when the program is launched again, and
' registers the Syncfusion license before the application starts running.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            If MainForm IsNot Nothing Then
                ' Hiding, pinning on top, re-showing, then unpinning raises the window above
                ' others without leaving it permanently topmost.
                MainForm.Visible = False
                MainForm.TopMost = True
                MainForm.Visible = True
                MainForm.BringToFront()
                MainForm.TopMost = False
            End If
        End Sub

        Protected Overrides Sub OnRun()
            ' Registered before MyBase.OnRun, so it precedes creation of any form.
            Syncfusion.Licensing.SyncfusionLicenseProvider.RegisterLicense("YOUR-SYNCFUSION-LICENSE-KEY")
            MyBase.OnRun()
        End Sub

    End Class

End Namespace
