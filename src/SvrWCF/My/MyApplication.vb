Imports System.Text

Namespace My
    Partial Class MyApplication

        ''' <summary>
        ''' Writes a diagnostic report of the unhandled exception to a log file, then shows the
        ''' message to the user before the application closes.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException


            ' Tells the framework to terminate the application once this handler returns.
            e.ExitApplication = True

            Dim _msg As String = "LA APLICACIÓN SE CERRARÁ."
            Dim InfoCarga As String = ""

            Try
                Dim bu As New StringBuilder()
                Dim _ahora As String = Date.Now.ToString

                ' Each section has its own Try, so a failure while formatting one part drops only
                ' that part of the report.
                Try
                    bu.AppendFormat("{1} -> VERSIÓN: {2}.{3}{4}{0}", vbCrLf, _ahora, SvrWCF.InfoVersion.MajorVersion, SvrWCF.InfoVersion.MinorVersion, SvrWCF.InfoVersion.Revision)
                Catch ex As Exception

                End Try


                Try
                    bu.AppendFormat("{1} -> MENSAJE: {2}{0}STACK:{0}{3}{0}", vbCrLf, _ahora, e.Exception.Message, e.Exception.StackTrace)
                Catch ex As Exception

                End Try

                Try
                    bu.AppendFormat("{1} -> SOURCE:{0}{2}{0}", vbCrLf, _ahora, e.Exception.Source)
                Catch ex As Exception

                End Try

                Try
                    bu.AppendFormat("{1} -> TARGETSITE:{0}{2}{0}", vbCrLf, _ahora, e.Exception.TargetSite.ToString())
                Catch ex As Exception

                End Try

                ' When there is no inner exception, InnerException is Nothing and the access
                ' throws, so the three inner sections are left out; the same holds for a
                ' TargetSite that is Nothing.
                Try
                    bu.AppendFormat("{1} -> INNER EXCEPTION MENSAJE: {2}{0}STACK:{0}{3}{0}", vbCrLf, _ahora, e.Exception.InnerException.Message, e.Exception.InnerException.StackTrace)
                Catch ex As Exception

                End Try

                Try
                    bu.AppendFormat("{1} -> INNER EXCEPTION SOURCE:{0}{2}{0}", vbCrLf, _ahora, e.Exception.InnerException.Source)
                Catch ex As Exception

                End Try

                Try
                    bu.AppendFormat("{1} -> INNER EXCEPTION TARGETSITE:{0}{2}{0}", vbCrLf, _ahora, e.Exception.InnerException.TargetSite.ToString())
                Catch ex As Exception

                End Try

                bu.AppendLine("***********************************************************************************************************")

                bu.AppendLine("***********************************************************************************************************")

                ' The log goes to LogEX\ExcepcionWCF.log under the application's directory, and
                ' that folder is created if it is missing.
                Dim file As New IO.FileInfo(My.Application.Info.DirectoryPath & "\LogEX\ExcepcionWCF.log")

                If Not file.Directory.Exists Then
                    file.Directory.Create()
                End If

                ' AppendText creates the file if it is absent and otherwise adds to its end, so
                ' reports from successive crashes accumulate.
                Dim fileWriter As IO.StreamWriter = file.AppendText()
                fileWriter.Write(bu)
                fileWriter.Close()
                ' Reached only if the write succeeded, so the dialog mentions the log path only
                ' when the report was saved.
                InfoCarga = String.Format("Se guardará información del error en '{0}'", file.FullName)

            Catch
            End Try

            Try
                _msg &= String.Format("{1}{0}{0}{2}", vbCrLf, e.Exception.Message, InfoCarga)
            Catch

            End Try

            ' The dialog is shown even when logging failed, because every earlier error is
            ' swallowed.
            MessageBox.Show(_msg, "ERROR INESPERADO", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Sub

    End Class
End Namespace
