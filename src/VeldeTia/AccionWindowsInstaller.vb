Public Module AccionWindowsInstaller


    ''' <summary>
    ''' Instala en modo no atendido la actualización de Windows Installer
    ''' </summary>
    ''' <param name="_RutaExeWindowsInstaller">Lugar donde se encuentra el instalador</param>
    ''' <returns>Vacia si OK</returns>
    Public Function Instalar(ByVal _RutaExeWindowsInstaller As String) As String
        Dim Cadena As String

        ' /passive runs without user input and shows only progress. An empty return means
        ' success, and both branches return the same text.
        Cadena = AccionShell.EsperaShell(_RutaExeWindowsInstaller, "/passive")
        If Cadena <> "" Then
            Instalar = Cadena
            Exit Function
        End If

        Return Cadena
    End Function

End Module
