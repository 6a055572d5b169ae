Imports Xunit

' VeldeTia: installer actions report what they could not do as text.
Public Class VeldeTiaTests

    <Fact>
    Public Sub SinPaqueteMsiLaInstalacionLoDice()
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "veldetia-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        Try
            Assert.Equal("ERROR: NO SE HA ENCONTRADO EL PAQUETE DE INSTALACIÓN MSI",
                         VeldeTia.AccionMSI.ComprobarInstalacionMsi(Carpeta, "Programa", False, 0D))
            ' A newer package than the one installed (none here) is handed to Windows Installer,
            ' which this host lacks: the action reports the failure.
            IO.File.WriteAllText(IO.Path.Combine(Carpeta, "Programa 2.1.msi"), "")
            Assert.StartsWith("ERROR INSTALANDO Programa:",
                              VeldeTia.AccionMSI.ComprobarInstalacionMsi(Carpeta, "Programa", False, 0D))
        Finally
            IO.Directory.Delete(Carpeta, True)
        End Try
    End Sub

    <Fact>
    Public Sub ElCodigoDeSalidaDeUnProgramaEsElError()
        Assert.Equal("", VeldeTia.AccionShell.EsperaShell("/bin/sh", "-c ""exit 0"""))
        Assert.Equal("ERROR CODE:3", VeldeTia.AccionShell.EsperaShell("/bin/sh", "-c ""exit 3"""))
    End Sub

    <Fact>
    Public Sub SinServicioDeFirewallNoSeArranca()
        ' This host has no Windows firewall service: the action reports it could not start it.
        Assert.False(VeldeTia.AccionFirewall.ServicioFirewallWindowsArrancar())
    End Sub

End Class
