Imports Xunit
Imports CapaDatos
Imports System.Data

Public Class CapaDatosTests

    <Fact>
    Public Sub ElDataSetConstruyeSusTablasRelacionesYClaves()
        ' The constructor alone builds the tables, the relations and the keys, with no database
        ' involved.
        Dim ds As New DsCamareros()

        Assert.Equal("DsCamareros", ds.DataSetName)
        Assert.Same(ds.Camareros, ds.Tables("Camareros"))
        Assert.NotNull(ds.Camareros_AccesoInformes)
        Assert.NotNull(ds.StaffReviews)

        Dim rel = ds.Relations("FK_Camareros_AccesoInformes_Camareros")
        Assert.Same(ds.Camareros.CodigoColumn, rel.ParentColumns(0))
        Assert.Same(ds.Camareros_AccesoInformes, rel.ChildTable)

        ' The primary key is Codigo alone.
        Assert.Equal(New DataColumn() {ds.Camareros.CodigoColumn}, ds.Camareros.PrimaryKey)
        Assert.False(ds.Camareros.NombreColumn.AllowDBNull)
    End Sub

    <Fact>
    Public Sub UnaFilaSeAnadeCambiaYLeePorSusAccesores()
        ' The table is built on its own, outside any dataset, and its keys and accessors still
        ' work.
        Dim dt As New DsCaja.Caja_DesgloseMonedaDataTable()
        Dim hoy As Date = New Date(2024, 5, 1)
        ' The first four values are the terminal, date, line and shift, as the Find and Turno
        ' checks below show; they are followed by 36 amounts numbered 1 to 36.
        Dim valores As New List(Of Object) From {1D, hoy, 1D, 2D}
        For i As Integer = 1 To 36
            valores.Add(CDec(i))
        Next
        ' CallByName late-binds the call, so the 40-item list can be passed as the method's
        ' argument list instead of being written out one by one.
        Dim fila As DsCaja.Caja_DesgloseMonedaRow = CallByName(dt, "AddCaja_DesgloseMonedaRow", CallType.Method, valores.ToArray())

        Dim hallada = dt.FindByTerminalFechaLinea(1D, hoy, 1D)
        Assert.Same(fila, hallada)
        Assert.Equal(2D, hallada.Turno)
        ' Importe1 reads 19, so it is the 19th of the 36 amounts: value index 4 + 18, not the
        ' first one after the key.
        Assert.Equal(19D, hallada.Importe1)

        ' The setter writes into the same row, so the change is seen both through the typed
        ' indexer and through the column name.
        hallada.Importe1 = 50.5D
        Assert.Equal(50.5D, dt(0).Importe1)
        Assert.Equal(50.5D, dt.Rows(0)("Importe1"))
    End Sub

    <Fact>
    Public Sub UnaClaveRepetidaSeRechaza()
        Dim dt As New DsCaja.Caja_DesgloseMonedaDataTable()
        Dim fila = dt.NewCaja_DesgloseMonedaRow()
        ' Every column gets a date or a zero, so the row passes any non-null rules; the only
        ' conflict left is the key.
        For Each c As DataColumn In dt.Columns
            fila(c) = If(c.DataType Is GetType(Date), CObj(New Date(2024, 5, 1)), CObj(0D))
        Next
        dt.AddCaja_DesgloseMonedaRow(fila)
        Dim otra = dt.NewCaja_DesgloseMonedaRow()
        ' Copying ItemArray gives the second row the same key values, so adding it throws a
        ' ConstraintException.
        otra.ItemArray = fila.ItemArray
        Assert.Throws(Of ConstraintException)(Sub() dt.AddCaja_DesgloseMonedaRow(otra))
    End Sub

    ' Needs the SQL Server stand-in on 127.0.0.1,1433 (the default connection string), as CI starts it.
    <Fact>
    Public Sub ElAdaptadorLlenaSuTablaYGuardaAltaCambioYBaja()
        ' The adapter uses the default connection string, so this test needs the server named in
        ' the comment above it.
        Dim adaptador As New DsCamarerosTableAdapters.Camareros_ExtrasControlPresenciaTableAdapter()
        Dim tabla As New DsCamareros.Camareros_ExtrasControlPresenciaDataTable()
        adaptador.Fill(tabla)
        ' The next line number for waiter 4711 is the highest existing one plus 1, or 1 when there
        ' is none thanks to DefaultIfEmpty(0), so rows left behind by earlier runs don't collide
        ' with the key.
        Dim linea As Decimal = 1D + tabla.Where(Function(f) f.Camarero = 4711D).Select(Function(f) f.Linea).DefaultIfEmpty(0D).Max()
        Dim fecha As Date = New Date(2024, 5, 1)

        Dim fila = tabla.AddCamareros_ExtrasControlPresenciaRow(4711D, linea, fecha, 7.25D, 12D, "extra")
        ' Update returns the number of rows affected, so exactly one insert is expected.
        Assert.Equal(1, adaptador.Update(tabla))
        ' GetData reads a fresh table from the database, so the checks confirm what was stored
        ' rather than the in-memory row.
        Dim leida = adaptador.GetData().FindByCamareroLinea(4711D, linea)
        Assert.Equal(fecha, leida.Fecha)
        Assert.Equal(7.25D, leida.Horas)
        Assert.Equal(12D, leida("CampoNumerico"))
        Assert.Equal("extra", leida.CampoString)

        ' Changing fields marks the row as modified, so the next Update sends an update rather
        ' than another insert.
        fila.Horas = 8.5D
        fila.CampoString = "cambio"
        Assert.Equal(1, adaptador.Update(tabla))
        leida = adaptador.GetData().FindByCamareroLinea(4711D, linea)
        Assert.Equal(8.5D, leida.Horas)
        Assert.Equal("cambio", leida.CampoString)

        ' Delete only marks the row; the delete is sent by the following Update, after which the
        ' key is no longer found.
        fila.Delete()
        Assert.Equal(1, adaptador.Update(tabla))
        Assert.Null(adaptador.GetData().FindByCamareroLinea(4711D, linea))
    End Sub
End Class
