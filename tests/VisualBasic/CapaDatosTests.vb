Imports Xunit
Imports CapaDatos
Imports System.Data

Public Class CapaDatosTests

    <Fact>
    Public Sub ElDataSetConstruyeSusTablasRelacionesYClaves()
        Dim ds As New DsCamareros()

        Assert.Equal("DsCamareros", ds.DataSetName)
        Assert.Same(ds.Camareros, ds.Tables("Camareros"))
        Assert.NotNull(ds.Camareros_AccesoInformes)
        Assert.NotNull(ds.StaffReviews)

        Dim rel = ds.Relations("FK_Camareros_AccesoInformes_Camareros")
        Assert.Same(ds.Camareros.CodigoColumn, rel.ParentColumns(0))
        Assert.Same(ds.Camareros_AccesoInformes, rel.ChildTable)

        Assert.Equal(New DataColumn() {ds.Camareros.CodigoColumn}, ds.Camareros.PrimaryKey)
        Assert.False(ds.Camareros.NombreColumn.AllowDBNull)
    End Sub

    <Fact>
    Public Sub UnaFilaSeAnadeCambiaYLeePorSusAccesores()
        Dim dt As New DsCaja.Caja_DesgloseMonedaDataTable()
        Dim hoy As Date = New Date(2024, 5, 1)
        Dim valores As New List(Of Object) From {1D, hoy, 1D, 2D}
        For i As Integer = 1 To 36
            valores.Add(CDec(i))
        Next
        Dim fila As DsCaja.Caja_DesgloseMonedaRow = CallByName(dt, "AddCaja_DesgloseMonedaRow", CallType.Method, valores.ToArray())

        Dim hallada = dt.FindByTerminalFechaLinea(1D, hoy, 1D)
        Assert.Same(fila, hallada)
        Assert.Equal(2D, hallada.Turno)
        Assert.Equal(19D, hallada.Importe1)

        hallada.Importe1 = 50.5D
        Assert.Equal(50.5D, dt(0).Importe1)
        Assert.Equal(50.5D, dt.Rows(0)("Importe1"))
    End Sub

    <Fact>
    Public Sub UnaClaveRepetidaSeRechaza()
        Dim dt As New DsCaja.Caja_DesgloseMonedaDataTable()
        Dim fila = dt.NewCaja_DesgloseMonedaRow()
        For Each c As DataColumn In dt.Columns
            fila(c) = If(c.DataType Is GetType(Date), CObj(New Date(2024, 5, 1)), CObj(0D))
        Next
        dt.AddCaja_DesgloseMonedaRow(fila)
        Dim otra = dt.NewCaja_DesgloseMonedaRow()
        otra.ItemArray = fila.ItemArray
        Assert.Throws(Of ConstraintException)(Sub() dt.AddCaja_DesgloseMonedaRow(otra))
    End Sub
End Class
