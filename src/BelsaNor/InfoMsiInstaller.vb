Public Module InfoMsiInstaller
    ''' <summary>
    ''' Versión (mayor.menor) de Windows Installer, la del msi.dll del directorio de sistema.
    ''' Correcto es False si no se puede leer, y entonces devuelve 0.
    ''' </summary>
    Public Function DameVersion(ByRef Correcto As Boolean) As Decimal
        Correcto = False
        Try
            Dim Ruta = IO.Path.Combine(Environment.SystemDirectory, "msi.dll")
            If Not IO.File.Exists(Ruta) Then Return 0D
            Dim Info = FileVersionInfo.GetVersionInfo(Ruta)
            Correcto = True
            Return Info.FileMajorPart + Info.FileMinorPart / 10D
        Catch ex As Exception
            Correcto = False
            Return 0D
        End Try
    End Function
End Module
