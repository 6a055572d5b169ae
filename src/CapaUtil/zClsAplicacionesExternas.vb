Public Class zClsAplicacionesExternas


    Private Shared ListaAplicaciones As List(Of Process)
    Private Shared NumIDAplicacionExterna As Integer

    Private Declare Function ShowWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal nCmdShow As Integer) As Boolean

    ''' <summary>
    ''' Only drops the references. Launched processes keep running.
    ''' </summary>
    Public Shared Sub Finalizar()

        If ListaAplicaciones IsNot Nothing Then
            ListaAplicaciones.Clear()
            ListaAplicaciones = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Lanza ejecutable de forma asíncrona. Levanta la ventana si ya lo está
    ''' </summary>
    ''' <param name="sEXE">Path completo del ejecutable que se quiere iniciar</param>
    ''' <returns>Cadena de error si no se ha podido ejecutar por alguna razón.</returns>
    Public Shared Function ActivarEXE(ByVal sEXE As String, Optional Esperar As Boolean = False) As String
        ' Same as the other overload, with the exit code discarded.
        Return ActivarEXE(sEXE, 0, Esperar)
    End Function

    ''' <summary>
    ''' Lanza ejecutable.
    ''' </summary>
    ''' <param name="sEXE">Path completo del ejecutable que se quiere iniciar</param>
    ''' <param name="Esperar">Indica si se espera o no a que finalice el ejecutable</param>
    ''' <param name="ExitCode">Código de error que retorna el exe al finalizar. Si no se ha esperado será cero</param>
    Public Shared Function ActivarEXE(ByVal sEXE As String, ByRef ExitCode As Integer, Optional Esperar As Boolean = False) As String
        ' Waiting mode always starts a new maximized process and blocks the caller until it exits.
        ' It is not added to ListaAplicaciones, and only this path sets ExitCode.
        If Esperar Then
            Try
                Using aplicacion As New Process
                    aplicacion.StartInfo.FileName = sEXE
                    aplicacion.StartInfo.WindowStyle = ProcessWindowStyle.Maximized
                    aplicacion.StartInfo.UseShellExecute = True
                    aplicacion.Start()
                    aplicacion.WaitForExit()
                    ExitCode = aplicacion.ExitCode
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
            Return ""
        End If
        If zClsAplicacionesExternas.ListaAplicaciones Is Nothing Then
            zClsAplicacionesExternas.ListaAplicaciones = New List(Of Process)
        End If
        ' Calls that launch without waiting are serialized on the shared list.
        SyncLock zClsAplicacionesExternas.ListaAplicaciones
            Try
                Dim aplicacion As Process = Nothing
                Dim sNomEXE = My.Computer.FileSystem.GetFileInfo(sEXE).Name.ToLower
                For Each proc As Process In zClsAplicacionesExternas.ListaAplicaciones
                    ' Processes are matched by the exact path string they were started with. The
                    ' same executable written differently is treated as a different one.
                    If proc.StartInfo.FileName = sEXE Then
                        aplicacion = proc
                        Exit For
                    End If
                Next
                ' Exited processes are dropped so the executable is launched again.
                If aplicacion IsNot Nothing AndAlso aplicacion.HasExited Then
                    zClsAplicacionesExternas.ListaAplicaciones.Remove(aplicacion)
                    aplicacion = Nothing
                End If
                If aplicacion Is Nothing Then
                    'Comprobación extra cuando no tenemos la referencia del proceso. Hemos perdido la gestión pero
                    'puede haber quedado un proceso anterior abierto, fruto de anteriores ejecuciones.
                    'Buscamos y activamos los procesos que haya con el nombre del exe que queremos lanzar
                    For Each pro In Process.GetProcesses
                        ' The process name must equal the file name without its extension. "app.exe"
                        ' matches a process named "app". The first match is brought forward and nothing new
                        ' is launched.
                        If IO.Path.GetFileNameWithoutExtension(sNomEXE) = pro.ProcessName.ToLower Then
                            ShowWindow(pro.MainWindowHandle, 9)
                            Return ""
                        End If
                    Next
                    'Lanzamos el exe nuevo
                    aplicacion = New Process
                    aplicacion.StartInfo.FileName = sEXE
                    aplicacion.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                    aplicacion.StartInfo.UseShellExecute = True
                    If Not aplicacion.Start() Then
                        'No se ha podido arrancar la aplicación
                    Else
                        ' Added once started so the next call finds it.
                        zClsAplicacionesExternas.ListaAplicaciones.Add(aplicacion)
                    End If
                    ' Returns "" even when Start reports that no process was started.
                    Return ""
                End If
                ShowWindow(aplicacion.MainWindowHandle, 9)
            Catch ex As Exception
                Return ex.Message
            End Try
        End SyncLock
        Return ""
    End Function

End Class
