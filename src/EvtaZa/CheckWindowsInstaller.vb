' Checks the installed Windows Installer version and, when it is too old, runs the bundled
' installer package from the prerequisites folder. The action is offered only if that file exists.
' RealizarAccionAsociada signals start and end through the base events, turning a non-empty result
' from Instalar into an error message.
Imports VeldeTia
Imports BelsaNor
Public Class CheckWindowsInstaller
    Inherits CheckBase
    Private _RutaExeWindowsInstaller As String
    Public Sub New()
        _Descripcion = "Windows Installer"
        _Tipo = TipoCheck.Prerequisito
        _RutaExeWindowsInstaller = InstaladorConfig.PathPrerrequisitos & "\windowsinstaller3\WindowsInstaller-KB893803-v2-x86.exe"
    End Sub
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
        If Not My.Computer.FileSystem.FileExists(_RutaExeWindowsInstaller) Then _TieneAccionDisponible = False
    End Sub
    Public Overrides Function RealizarAccionAsociada() As Boolean
        LanzarEventoInfoInicioInstalacion("Instalando Windows Installer...", "Atención: la máquina puede reiniciarse automáticamente")
        _PruebaSuperada = True

        Dim resultado As String
        resultado = VeldeTia.AccionWindowsInstaller.Instalar(_RutaExeWindowsInstaller)
        If resultado <> "" Then
            _PruebaSuperada = False
            resultado = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, resultado)
        End If

        LanzarEventoInfoFinalInstalacion(resultado)

        Return _PruebaSuperada
    End Function
    Public Overrides Sub RealizarCheck()
        Dim correcto As Boolean
        Dim versionInstalada As Decimal

        versionInstalada = BelsaNor.InfoMsiInstaller.DameVersion(correcto)
        ' Fails when the version could not be read or is below 3.1: for example, 3.0 fails, while
        ' 3.1 or 4.5 pass.
        If Not correcto OrElse versionInstalada < 3.1 Then
            _PruebaSuperada = False
        Else
            _PruebaSuperada = True
        End If
    End Sub
End Class
