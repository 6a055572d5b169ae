Imports VeldeTia
Imports BelsaNor
Public Class CheckNET_Framework35
    Inherits CheckBase
    Private _RutaExeNetFramework As String
    Private _NecesitaSP1 As Boolean

    Public Sub New()
        Try
            ' SP1 is required only when NFSP1.txt is in the setup directory; an error while
            ' checking leaves it not required.
            If My.Computer.FileSystem.FileExists(InstaladorConfig.DirectorioSetup & "\NFSP1.txt") Then
                _NecesitaSP1 = True
            End If
        Catch ex As Exception
        End Try

        _Descripcion = "NET Framework 3.5"
        If _NecesitaSP1 Then
            _Descripcion &= " SP1"
        End If

        _Tipo = TipoCheck.Prerequisito
        _RutaExeNetFramework = InstaladorConfig.PathPrerrequisitos & "\netframework3\dotnetfx35.exe"
    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
        If Not My.Computer.FileSystem.FileExists(_RutaExeNetFramework) Then _TieneAccionDisponible = False
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Dim txt As String = "Instalando .NET Framework 3.5"
        Dim txtT As String = "Tiempo aprox. 30-40 min."
        If _NecesitaSP1 Then
            txt &= " SP1..."
        Else
            txt &= "..."
        End If

        LanzarEventoInfoInicioInstalacion(txt, txtT)
        ' Starts as passed; only a non-empty message from Instalar marks the install as failed.
        _PruebaSuperada = True

        txt = VeldeTia.AccionNetFramework.Instalar(_RutaExeNetFramework)
        If txt <> "" Then
            _PruebaSuperada = False
            txt = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, txt)
        End If


        LanzarEventoInfoFinalInstalacion(txt)

        Return _PruebaSuperada
    End Function

    Public Overrides Sub RealizarCheck()
        _PruebaSuperada = False
        Dim LF As List(Of clsInfoFramework) = BelsaNor.InfoFramework.DameListaFrameworks
        ' Compared as a string, this relies on zero-padded parts, e.g. "06.01" < "06.02" <=
        ' "10.00".
        Dim VI As String = BelsaNor.InfoVersion.NormalizaCadenaVersion(BelsaNor.InfoOS.Version)

        'En las pruebas realizadas, en Windows 8 aparece viene por defecto con la version 3.5 de NET Framework, pero establece la SP a 1 cuando realmente esta SP1 compete directamente a la 4.5 (que acaba de salir),
        'por tanto, en Windows 8 nos desmarcamos del hecho de que necesite la SP1.

        'Pasamos a revisar la versión
        '6.2: Windows 8 (casi seguro)
        '6.1: Windows 7

        If VI.Substring(0, 5) >= "06.02" Then
            'Se trata de la version 6.2 (Windows 8) o superior

            _PruebaSuperada = True
        Else
            ' Only the first 3.5.x entry is considered. ServicePack is compared as a string, so
            ' "1" or "2" pass but "0" fails.
            For Each framework In LF
                If framework.Version.StartsWith("3.5.") Then
                    If _NecesitaSP1 Then
                        If framework.ServicePack >= "1" Then
                            _PruebaSuperada = True
                        End If
                    Else
                        _PruebaSuperada = True
                    End If
                    Exit For
                End If
            Next
        End If
    End Sub
End Class
