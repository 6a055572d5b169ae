Imports System.Data
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Xunit

' The Infragistics stand-in used as the screens use it: a designer-described grid bound to a
' DataTable, and editors/combos holding the values set.
Public Class InfragisticsTests

    ''' <summary>
    ''' Builds a fresh two-row table (integer Codigo, text Descripcion, decimal Precio) as the data
    ''' source for both tests. A new table on each call keeps one test's edits out of the other.
    ''' </summary>
    Private Shared Function Tabla() As DataTable
        Dim dt As New DataTable("Articulos")
        dt.Columns.Add("Codigo", GetType(Integer))
        dt.Columns.Add("Descripcion", GetType(String))
        dt.Columns.Add("Precio", GetType(Decimal))
        dt.Rows.Add(1, "Cafe", 1.2D)
        dt.Rows.Add(2, "Te", 1.5D)
        Return dt
    End Function

    <Fact>
    Public Sub ElGridMuestraLasFilasYCeldasDeSuDataTable()
        Dim dt As DataTable = Tabla()
        Dim grid As New UltraGrid()
        ' The band is described before binding, as designer code does. It moves Precio to position
        ' 0 with a two-decimal format and adds an Extra column the table does not have.
        Dim band As New UltraGridBand("Articulos", -1)
        Dim col As New UltraGridColumn("Precio")
        col.Header.VisiblePosition = 0
        col.Format = "0.00"
        band.Columns.AddRange(New Object() {col, New UltraGridColumn("Extra")})
        grid.DisplayLayout.BandsSerializer.Add(band)

        Dim layouts As Integer = 0
        Dim iniciadas As New List(Of UltraGridRow)
        AddHandler grid.InitializeLayout, Sub(s, e) layouts += 1
        ' Each initialized row fills Extra with Codigo times 10 and is recorded, so code 2 gives
        ' 20 and, later, code 3 gives 30.
        AddHandler grid.InitializeRow, Sub(s, e)
                                           e.Row.Cells("Extra").Value = CInt(e.Row.Cells("Codigo").Value) * 10
                                           iniciadas.Add(e.Row)
                                       End Sub

        ' Binding happens between BeginInit and EndInit, as in designer code, and the assertion at
        ' 294 expects exactly one layout initialization.
        CType(grid, System.ComponentModel.ISupportInitialize).BeginInit()
        grid.DataSource = dt
        CType(grid, System.ComponentModel.ISupportInitialize).EndInit()

        Assert.Equal(1, layouts)
        Assert.Equal(2, grid.Rows.Count)
        Assert.Equal(2, iniciadas.Count)
        Assert.Equal("Te", grid.Rows(1).Cells("Descripcion").Value)
        ' Text applies the "0.00" format to 1.2, giving "1.20", while the cell's Value keeps the
        ' decimal.
        Assert.Equal("1.20", grid.Rows(0).Cells("Precio").Text)
        Assert.Equal(20, grid.Rows(1).Cells("Extra").Value)
        ' The grid row's ListObject wraps the table's own DataRow, the very same instance.
        Assert.Same(dt.Rows(0), CType(grid.Rows(0).ListObject, DataRowView).Row)

        ' A cell written through the grid reaches the table once the row is updated.
        grid.ActiveRow = grid.Rows(0)
        grid.ActiveRow.Cells("Descripcion").Value = "Cafe solo"
        ' UpdateData commits the active row's edit to the bound table, which the next line reads
        ' directly.
        grid.UpdateData()
        Assert.Equal("Cafe solo", dt.Rows(0)("Descripcion"))

        ' A row added to the table shows up as a row of the grid and is initialized.
        dt.Rows.Add(3, "Agua", 0.9D)
        ' The grid picks up the new table row without rebinding, and InitializeRow runs for it.
        Assert.Equal(3, grid.Rows.Count)
        Assert.Equal(30, grid.Rows(2).Cells("Extra").Value)
    End Sub

    <Fact>
    Public Sub LosEditoresYCombosDevuelvenElValorPuesto()
        Dim texto As New UltraTextEditor()
        texto.Value = "hola"
        Assert.Equal("hola", texto.Value)
        Assert.Equal("hola", texto.Text)

        Dim numero As New UltraCurrencyEditor()
        numero.Value = 12.5D
        Assert.Equal(12.5D, numero.Value)

        Dim lista As New UltraComboEditor()
        lista.Items.Add(1, "Uno")
        lista.Items.Add(2, "Dos")
        ' Setting Value selects the item with that data value. Setting SelectedIndex 0 then turns
        ' Value back into the first item's 1.
        lista.Value = 2
        Assert.Equal("Dos", lista.SelectedItem.DisplayText)
        lista.SelectedIndex = 0
        Assert.Equal(1, lista.Value)

        Dim combo As New UltraCombo()
        combo.DisplayMember = "Descripcion"
        combo.ValueMember = "Codigo"
        ' DisplayMember and ValueMember are set before DataSource. Value 2 then selects the row
        ' whose Codigo is 2, and Text shows its Descripcion.
        combo.DataSource = Tabla()
        combo.Value = 2
        Assert.Equal("Te", combo.SelectedRow.Cells("Descripcion").Value)
        Assert.Equal("Te", combo.Text)

        Dim opciones As New UltraOptionSet()
        opciones.Items.Add("A", "Primera")
        opciones.Items.Add("B", "Segunda")
        ' Value "B" checks the item with that data value, at index 1, and Text gives its display
        ' text.
        opciones.Value = "B"
        Assert.Equal(1, opciones.CheckedIndex)
        Assert.Equal("Segunda", opciones.Text)
    End Sub
End Class
