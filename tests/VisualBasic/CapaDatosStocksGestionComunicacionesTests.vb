Imports Xunit

Public Class CapaDatosStocksGestionComunicacionesTests

    <Fact>
    Public Sub UnaSublineaDePedidoSeLeeConSuLineaPorLaRelacion()
        ' A standalone typed dataset is enough here: the order line and its subline live in two of
        ' its tables, joined by a named relation, and no database is touched.
        Dim ds As New CapaDatos_Stocks.DsPedidos()
        ' The line row is created detached and has its fields set before it is added, so it enters
        ' the table already carrying the key values the subline will refer to.
        Dim linea As CapaDatos_Stocks.DsPedidos.Pedidos_LineasRow = ds.Pedidos_Lineas.NewPedidos_LineasRow()
        linea.Serie_Pedido = "A"
        linea.Cod_Pedido = 7D
        linea.Linea = 1D
        linea.Cod_Articulo = 100D
        ds.Pedidos_Lineas.AddPedidos_LineasRow(linea)
        ' The leading values repeat the parent line's series, order, line and article (A, 7, 1,
        ' 100), so the relation can link the two rows; the last value, 6, is what comes back as
        ' Uds_Pendientes.
        ds.Pedidos_Sublineas_TyC.AddPedidos_Sublineas_TyCRow("A", 7D, 1D, 100D, 1D, 2D, 3D, 10D, 4D, 6D)

        Dim sublinea As CapaDatos_Stocks.DsPedidos.Pedidos_Sublineas_TyCRow = ds.Pedidos_Sublineas_TyC(0)
        Assert.Equal("A", sublinea.Serie_Pedido)
        Assert.Equal(6D, sublinea.Uds_Pendientes)
        ' GetParentRow finds the parent through the relation's key values, and Assert.Same checks
        ' that it is the very row added above, not an equal copy.
        Assert.Same(linea, sublinea.GetParentRow(ds.Relations("FK_Pedidos_Sublineas_TyC_Pedidos_Lineas")))
        ' Descripcion_Articulo was never set, so it holds DBNull; the Is...Null accessor tests for
        ' that without reading the value.
        Assert.True(linea.IsDescripcion_ArticuloNull())
    End Sub

    <Fact>
    Public Sub UnaRemesaSEPASeEncuentraPorSuNumeroYNoSeRepite()
        Dim ds As New CapaDatos_Gestion.DsRemesasSEPA()
        Dim emision As New Date(2024, 3, 1, 10, 30, 0)
        ds.Remesas_Cabecera_SEPA.AddRemesas_Cabecera_SEPARow(12D, 1D, 3D, "Recibo domiciliado", emision, emision.AddDays(5),
                                                             "remesa12.xml", True, emision, 250.5D, True, "MSG-12", "C1", "C2", "C3")

        ' Looking the header up by number works only because Num_Remesa is the table's primary
        ' key.
        Dim remesa As CapaDatos_Gestion.DsRemesasSEPA.Remesas_Cabecera_SEPARow = ds.Remesas_Cabecera_SEPA.FindByNum_Remesa(12D)
        Assert.NotNull(remesa)
        Assert.Equal(250.5D, remesa.Total_Remesa)
        Assert.Equal("remesa12.xml", remesa.Nombre_Fichero)
        ' A second header with the same number 12 breaks that key, and the table throws before
        ' adding the row.
        Assert.Throws(Of Global.System.Data.ConstraintException)(
            Sub() ds.Remesas_Cabecera_SEPA.AddRemesas_Cabecera_SEPARow(12D, 1D, 3D, "Otra", emision, emision, "otra.xml", False, emision, 1D, False, "MSG-13", "C1", "C2", "C3"))
    End Sub

    <Fact>
    Public Sub UnInformeDeTerminalSeLeePorSusAccesores()
        Dim ds As New CapaDatos_Comunicaciones.DsRapportTEC()
        Dim recepcion As New Date(2024, 5, 2, 8, 0, 0)
        ds.RapportTEC.AddRapportTECRow(5D, recepcion, 12D, 3D, recepcion.Date, True, False, True, False, True, False)

        ' The typed property and the lookup by name return the same table instance.
        Assert.Same(ds.RapportTEC, ds.Tables("RapportTEC"))
        Dim informe As CapaDatos_Comunicaciones.DsRapportTEC.RapportTECRow = ds.RapportTEC(0)
        Assert.Equal(12D, informe.Cod_Terminal)
        ' The date was stored as recepcion.Date, so the time part read back is midnight.
        Assert.Equal(recepcion.Date, informe.Fecha_Datos)
        Assert.True(informe.Ventas)
        Assert.False(informe.Compras)
    End Sub

End Class
