Imports Microsoft.Win32

Public Module InfoSoftwareInstalado
    Private Const RutaUninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
    Private Const RutaUninstallWow As String = "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall"

    ''' <summary>
    ''' La versión (normalizada con InfoVersion) más alta de los programas instalados cuyo nombre
    ''' empieza por sNombreInicial, según las claves Uninstall del registro, y en sCodigo el código
    ''' de producto con que se desinstala. Cadena vacía (y sCodigo vacío) si no hay ninguno.
    ''' </summary>
    Public Function UltimaVersionInstalada(sNombreInicial As String, ByRef sCodigo As String) As String
        Dim sUltimaVersion As String = ""
        sCodigo = ""
        For Each sRuta In {RutaUninstall, RutaUninstallWow}
            Try
                Using Uninstall = Registry.LocalMachine.OpenSubKey(sRuta, False)
                    If Uninstall Is Nothing Then Continue For
                    For Each sProducto In Uninstall.GetSubKeyNames()
                        Using Producto = Uninstall.OpenSubKey(sProducto, False)
                            If Producto Is Nothing Then Continue For
                            Dim sNombre = CStr(Producto.GetValue("DisplayName", ""))
                            If Not sNombre.StartsWith(sNombreInicial, StringComparison.OrdinalIgnoreCase) Then Continue For
                            Dim sVersion = InfoVersion.NormalizaCadenaVersion(CStr(Producto.GetValue("DisplayVersion", "")))
                            If sVersion > sUltimaVersion Then
                                sUltimaVersion = sVersion
                                sCodigo = sProducto
                            End If
                        End Using
                    Next
                End Using
            Catch ex As Exception
            End Try
        Next
        Return sUltimaVersion
    End Function
End Module
