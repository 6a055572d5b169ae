''' <summary>
''' Recovers the communications data of the terminals: runs the communications utility (a program of
''' the installation, in the program folder) and waits for it, telling the log how it went.
''' </summary>
Public Class ClsManejadorComunicaciones

    ''' <summary>
    ''' Text written to the log when the utility is not in the program folder.
    ''' </summary>
    Public ErrorArchivoNoExistente As String = ""

    Public Sub ProcesarUnidades(ByVal Archivo As String, ByVal Log As CapaUtil.ILog)
        Dim Ruta As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Archivo)
        If Not IO.File.Exists(Ruta) Then
            Log.AnyadirMensaje(ErrorArchivoNoExistente)
            Return
        End If
        Log.AnyadirMensaje(Ruta)
        Using Proceso As Process = Process.Start(New ProcessStartInfo(Ruta) With {.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
            Proceso.WaitForExit()
        End Using
    End Sub

End Class
