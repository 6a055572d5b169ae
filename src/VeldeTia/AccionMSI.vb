' Installs or upgrades one MSI package from a folder and reports problems as text, where an empty
' string means success or nothing to do. The checks run in order: minimum .NET Framework, locating
' the package and reading its version from the file name, comparing it with the installed version,
' and, when requested, making sure the firewall service is running. Only after these does a quiet
' uninstall of the previous version by product code run, followed by installation of the new
' package, both through the shell wait helpers.
Imports BelsaNor

Public Module AccionMSI
    ''' <summary>
    ''' Contiene solo un paquete MSI con nombre igual a sCadenaInicialMSI[version].MSI
    ''' </summary>
    ''' <param name="sDirectorio">Directorio que contiene el paquete MSI</param>
    ''' <param name="sCadenaInicialMSI">Nombre inicial del paquete MSI{version}.MSI</param>
    ''' <param name="NecesitaServicioFirewall">Si la aplicación necesita el servicio Firewall activo</param>
    ''' <param name="FrameworkMinimo">Framework mínimo necesario</param>
    ''' <remarks>Devuelve cadena vacia '' si no hay errores. Sino devuelve descripcion del error.</remarks>
    Public Function ComprobarInstalacionMsi(sDirectorio As String, sCadenaInicialMSI As String, NecesitaServicioFirewall As Boolean, FrameworkMinimo As Decimal) As String
        Try
            ' A FrameworkMinimo of zero or less skips the check. Otherwise the decimal is written
            ' with a dot even where the culture uses a comma (4,5 becomes "4.5"), and both sides
            ' are compared as normalized strings until the first framework that reaches the
            ' minimum.
            If FrameworkMinimo > 0 Then
                Dim VersionMinima As String = InfoVersion.NormalizaCadenaVersion(FrameworkMinimo.ToString.Replace(",", "."))
                Dim ListaFrameworks = InfoFramework.DameListaFrameworks()
                Dim bEncontrado As Boolean = False
                For Each _Framework In ListaFrameworks
                    If InfoVersion.NormalizaCadenaVersion(_Framework.Version) >= VersionMinima Then
                        bEncontrado = True
                        Exit For
                    End If
                Next
                If bEncontrado = False Then
                    Return String.Format($"ES NECESARIO EL FRAMEWORK VERSIÓN {FrameworkMinimo} PARA ESTE PAQUETE DE INSTALACIÓN. EN CASO DE COMBINAR MANDOS MAX/DON Y SOL DEBERÁ INSTALAR EL .NET FRAMEWORK {FrameworkMinimo} MANUALMENTE Y REPETIR ESTA INSTALACIÓN")
                End If
            End If

            ' Only the top level is searched for prefix*.msi, and the first match is used.
            Dim aMsi = My.Computer.FileSystem.GetFiles(sDirectorio, FileIO.SearchOption.SearchTopLevelOnly, {sCadenaInicialMSI & "*.msi"})
            If aMsi.Count = 0 Then Return "ERROR: NO SE HA ENCONTRADO EL PAQUETE DE INSTALACIÓN MSI"
            Dim sMsi = My.Computer.FileSystem.GetName(aMsi(0)) 'Eliminamos el directorio.
            If sMsi.Length <= sCadenaInicialMSI.Length Then Return "ERROR: NOMBRE DEL FICHERO MSI INCORRECTO" 'Comprobacion "por si acaso"
            ' Example: prefix "Prog" and file "Prog 1.2.3.msi" leave "1.2.3.msi" after trimming,
            ' and its first space-separated token is what gets normalized.
            Dim sNuevaVersionMsi As String = sMsi.Substring(sCadenaInicialMSI.Length).Trim()
            Dim aLineas As String() = sNuevaVersionMsi.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            ' This catches a remainder made only of whitespace.
            If aLineas.GetUpperBound(0) < 0 Then Return "ERROR: NOMBRE DEL FICHERO MSI INCORRECTO" 'Comprobacion "por si acaso"
            sNuevaVersionMsi = aLineas(0)
            sNuevaVersionMsi = InfoVersion.NormalizaCadenaVersion(sNuevaVersionMsi)
            Dim sCodigoUltimaVersionInstalada As String = ""

            ' If the installed version is equal to or newer than the package, nothing is done and
            ' success is returned.
            If InfoSoftwareInstalado.UltimaVersionInstalada(sCadenaInicialMSI, sCodigoUltimaVersionInstalada) >= sNuevaVersionMsi Then Return ""

            If NecesitaServicioFirewall = True Then
                Dim FirewallServicioDetectado As Boolean
                Dim FirewallServicioIsActivo As Boolean = InfoFirewall.ServicioFirewallWindowsActivo(FirewallServicioDetectado)
                If FirewallServicioDetectado = False Then
                    Return "ERROR: NO SE HA DETECTADO EL SERVICIO FIREWALL Y NO SE PUEDE CONTINUAR CON LA INSTALACIÓN DE: " & sCadenaInicialMSI
                End If
                If FirewallServicioIsActivo = False Then
                    If AccionFirewall.ServicioFirewallWindowsArrancar() = False Then
                        Return "ERROR: EL SERVICIO FIREWALL ESTÁ PARADO Y NO SE PUEDE CONTINUAR CON LA INSTALACIÓN DE: " & sCadenaInicialMSI
                    End If
                End If
            End If

            Dim ResultadoEsperaMSI As String
            Dim ResultadoDesinstalacion As String = ""
            ' A non-empty product code from the lookup above triggers a quiet uninstall before the
            ' install.
            If sCodigoUltimaVersionInstalada <> "" Then
                ResultadoDesinstalacion = EsperaShell("MSIEXEC", $"/quiet /x {sCodigoUltimaVersionInstalada}")
            End If
            ResultadoEsperaMSI = EsperaShell2(ProcessWindowStyle.Normal, "MSIEXEC", $"/quiet /i ""{sDirectorio & "\" & sMsi}""") 'Siempre la misma instalación
            ' An install error is reported ahead of an uninstall error, and an uninstall failure
            ' does not stop the install attempt.
            If ResultadoEsperaMSI <> "" Then
                Return $"ERROR INSTALANDO {sCadenaInicialMSI}:  {ResultadoEsperaMSI}"
            End If
            If ResultadoDesinstalacion <> "" Then
                Return $"ERROR DESINSTALANDO {sCadenaInicialMSI}:  {ResultadoDesinstalacion}"
            End If
        Catch ex As Exception
            ' Any exception becomes the returned message instead of propagating.
            Return ex.Message
        End Try

        Return ""
    End Function

End Module
