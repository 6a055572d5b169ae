Imports Xunit
Imports CapaDatosCocina

' Cocina (the kitchen display): an order is named in the notices to the terminals by its type and
' reference.
Public Class CocinaTests

    Private Shared Function Comanda(tipo As Byte, referencia As Decimal) As DsMonitorCocina.CabeceraComandaRow
        Dim ds As New DsMonitorCocina
        Return ds.CabeceraComanda.AddCabeceraComandaRow(3, 57, 4, referencia, "TERRAZA", "ANA", 2, tipo, Date.Now, 1, Date.Now, 7, 7, "ANA", 0)
    End Function

    <Fact>
    Public Sub UnaComandaSeNombraPorSuTipoYReferencia()
        Assert.Equal("Tab 12", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(0, 12)))
        Assert.Equal("Mesa 5", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(1, 5)))
        Assert.Equal("SDO 8", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(2, 8)))
        ' Without a reference it is the bar.
        Assert.Equal("Barra", Cocina.FormMonitorCocina.ObtenerCadenaIdDeLaComanda(Comanda(1, 0)))
    End Sub

End Class
