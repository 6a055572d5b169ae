' Runs the Crystal Reports installer without arguments, returning EsperaShell's error text.
Imports BelsaNor

Public Module AccionCrystalReports
    Public Function Instalar(_RutaExeCrystal As String) As String
        Return EsperaShell(_RutaExeCrystal, "")
    End Function

End Module
