' Appends timestamped lines to the file held in a shared FileInfo, but only while the shared
' initialised flag is set.
Imports System.IO

Public Class ClsDebug

    Private Shared shfiLog As FileInfo
    Private Shared shInicializado As Boolean = False


    Public Shared Sub Init()

    End Sub

    Public Shared Sub AddLog(ByVal sMensaje As String)

        ' Until the flag becomes True, calls return without writing.
        If (shInicializado) Then
            Try

                ' Each line is prefixed with a yyyyMMdd-HHmmss stamp and " > ", and the True
                ' argument appends rather than overwrites.
                My.Computer.FileSystem.WriteAllText(shfiLog.FullName, DateTime.Now.ToString("yyyyMMdd-HHmmss") & " > " & sMensaje & vbCrLf, True)

            Catch ex As Exception
                ' Write failures are discarded, so logging never throws to the caller.
                Dim err As Exception = ex
            End Try

        End If

    End Sub

End Class
