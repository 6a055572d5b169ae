' Runs the .NET Framework installer quietly, returning EsperaShell's error text.
Imports BelsaNor

Public Module AccionNetFramework

    Public Function Instalar(_RutaExeNetFramework As String) As String
        Return EsperaShell(_RutaExeNetFramework, "/q")
    End Function

End Module
