' Checks for and installs a reporting prerequisite from the installer's prerequisites folder. The
' constructor builds both setup paths, and ComprobarSiAccionDisponible offers the action only when
' both files exist. RealizarCheck asks BelsaNor.InfoCrystalReports for the installed state.
' RealizarAccionAsociada runs setup.exe and reports the outcome through the start and end events.
Imports BelsaNor
Imports VeldeTia
Public Class CheckCrystalReports
    Inherits CheckBase
    Private _RutaCrystalExe As String
    Private _RutaCrystalMsi As String

    Public Sub New()
        _Descripcion = "Crystal Reports"
        _Tipo = TipoCheck.Prerequisito
        _RutaCrystalExe = InstaladorConfig.PathPrerrequisitos & "\crystal\setup.exe"
        _RutaCrystalMsi = InstaladorConfig.PathPrerrequisitos & "\crystal\SetupCrystal.msi"
    End Sub
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
        If Not My.Computer.FileSystem.FileExists(_RutaCrystalExe) Then _TieneAccionDisponible = False
        If Not My.Computer.FileSystem.FileExists(_RutaCrystalMsi) Then _TieneAccionDisponible = False
    End Sub
    Public Overrides Function RealizarAccionAsociada() As Boolean
        LanzarEventoInfoInicioInstalacion("Instalando Crystal Reports XI...", "")
        _PruebaSuperada = True

        Dim resultado As String
        resultado = VeldeTia.AccionCrystalReports.Instalar(_RutaCrystalExe)
        ' An empty string from Instalar means success; any other text is the error, which is
        ' wrapped with the description for the final event.
        If resultado <> "" Then
            _PruebaSuperada = False
            resultado = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, resultado)
        End If

        LanzarEventoInfoFinalInstalacion(resultado)

        Return _PruebaSuperada
    End Function
    Public Overrides Sub RealizarCheck()
        _PruebaSuperada = BelsaNor.InfoCrystalReports.CrystalReports11_5Instalado
    End Sub
End Class
