Imports Xunit

' EvtaZa: the installer reads the licence state the point of sale left on the machine.
Public Class EvtaZaTests

    <Fact>
    Public Sub SinFicheroDeEstadoNoHayLicencia()
        Dim TengoLicencia As Boolean = True, Version As String = "x", Fecha As Date, Mantenimiento As Boolean = True, Subscripcion As Boolean = True
        EvtaZa.EstadoLicenciaPorFichero.InformacionLicencia("NoInstalada", TengoLicencia, Version, Fecha, Mantenimiento, Subscripcion)
        Assert.False(TengoLicencia)
        Assert.Equal("", Version)
        Assert.False(Mantenimiento)
        Assert.False(Subscripcion)
        Assert.Equal("", EvtaZa.EstadoLicenciaPorFichero.CheckInstalacionConModulosLicencia("NoInstalada", "Normal"))
    End Sub

End Class
