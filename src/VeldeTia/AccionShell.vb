Imports System.Threading
Imports System.Windows.Forms

Public Module AccionShell
    ''' <summary>Ejecuta el comando informado y espera (MODAL) hasta su finalización</summary>
    ''' <param name="sCmd">Nombre del programa a ejecutar</param>
    ''' <param name="sArguments">Argumentos para sCmd</param>
    ''' <returns>Cadena vacia si todo ha ido bien. Descripcion del error si ha habido</returns>
    Public Function EsperaShell(sCmd As String, sArguments As String) As String
        Dim iCodigoError As Integer
        Try
            Using ProcessStartInfo = New Process()
                ' "runas" with UseShellExecute triggers the elevation prompt. Declining it raises
                ' an exception, whose message is returned.
                ProcessStartInfo.StartInfo.Verb = "runas"
                ProcessStartInfo.StartInfo.FileName = sCmd
                ProcessStartInfo.StartInfo.Arguments = sArguments
                ProcessStartInfo.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                ProcessStartInfo.StartInfo.UseShellExecute = True
                ProcessStartInfo.Start()
                ' Waits with no timeout. DoEvents keeps the window painting, but other UI events
                ' can run during the wait, so callers must tolerate re-entry.
                Do While (Not ProcessStartInfo.HasExited)
                    Thread.Sleep(250)
                    Application.DoEvents()
                Loop
                iCodigoError = ProcessStartInfo.ExitCode
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
        ' A nonzero exit is reported as text. For example, exit code 1603 gives "ERROR CODE:1603".
        If iCodigoError <> 0 Then Return "ERROR CODE:" & iCodigoError
        Return ""
    End Function

    ''' <summary>Ejecuta el comando informado y espera (MODAL) hasta su finalización en modo con ventana activa</summary>
    ''' <param name="sCmd">Nombre del programa a ejecutar</param>
    ''' <param name="sArguments">Argumentos para sCmd</param>
    ''' <returns>Cadena vacia si todo ha ido bien. Descripcion del error si lo ha habido</returns>
    Public Function EsperaShell2(TipoVentana As ProcessWindowStyle, sCmd As String, sArguments As String) As String
        Dim iCodigoError As Integer
        Try
            Using ProcessStartInfo = New Process()
                ProcessStartInfo.StartInfo.Verb = "runas"
                ProcessStartInfo.StartInfo.FileName = sCmd
                ProcessStartInfo.StartInfo.Arguments = sArguments
                ' The caller chooses the window style. EsperaShell always uses Hidden.
                ProcessStartInfo.StartInfo.WindowStyle = TipoVentana
                ProcessStartInfo.StartInfo.UseShellExecute = True
                ProcessStartInfo.Start()
                Do While (Not ProcessStartInfo.HasExited)
                    Thread.Sleep(250)
                    Application.DoEvents()
                Loop
                iCodigoError = ProcessStartInfo.ExitCode
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
        If iCodigoError <> 0 Then Return "ERROR CODE:" & iCodigoError
        Return ""
    End Function

    ''' <summary>Ejecuta el comando informado sCmd y pone el path del directorio de sCmd</summary>
    ''' <param name="sCmd">Nombre del programa a ejecutar con ruta completa</param>
    ''' <param name="sArguments">Argumentos para sCmd</param>
    ''' <returns>Cadena vacia si todo ha ido bien. Descripcion del error si lo ha habido</returns>
    Public Function EsperaShellAltaPrioridad(sCmd As String, sArguments As String) As String
        Dim iCodigoError As Integer
        Try
            Using ProcessStartInfo = New Process()
                ProcessStartInfo.StartInfo.Verb = "runas"
                ProcessStartInfo.StartInfo.FileName = sCmd
                ProcessStartInfo.StartInfo.Arguments = sArguments
                ProcessStartInfo.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                ProcessStartInfo.StartInfo.UseShellExecute = True
                ' GetDirectoryName needs a full path. A bare file name gives an empty working
                ' directory, so the current directory is used.
                ProcessStartInfo.StartInfo.WorkingDirectory = IO.Path.GetDirectoryName(sCmd)
                ProcessStartInfo.StartInfo.LoadUserProfile = False
                ProcessStartInfo.Start()
                ' Same unbounded wait as EsperaShell, with the same re-entry caveat.
                Do While (Not ProcessStartInfo.HasExited)
                    Thread.Sleep(250)
                    Application.DoEvents()
                Loop
                iCodigoError = ProcessStartInfo.ExitCode
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
        If iCodigoError <> 0 Then Return "ERROR CODE:" & iCodigoError
        Return ""
    End Function

End Module
