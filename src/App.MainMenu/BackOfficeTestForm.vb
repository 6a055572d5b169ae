' Shows one fixed sample client and its order lines on the form. LoadSampleOrders fills the client
' header labels with literal values. It then binds a new DataTable to OrdersGrid, sets the grid's
' column widths and display order, and adds three literal rows. No database or other class
' supplies any of the data.
Option Strict Off
Option Explicit On
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaRecursos
Imports AlvaLio
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports FormsUtilidades
Imports FormsBasicos
Imports FormsFrontOffice
Imports CapaDatos_Comunicaciones
Imports FormsBackOffice

Public Class BackOfficeTestForm

    Private ShoppingCart As Carrito

    ''' <summary>
    ''' Everything set here is hard-coded, so calling it again rebuilds the same table and replaces
    ''' the grid's data source.
    ''' </summary>
    Private Sub LoadSampleOrders()
        OrderNumberEditor.Value = 1
        ClientCodeEditor.Value = 1
        NameLabelControl.Text = "CAFETERIA EJEMPLO S.A."
        Address1LabelControl.Text = "Calle Ficticia nº 1"
        Address2LabelControl.Text = ""
        PostalCodeLabelControl.Text = "08999"
        TownLabelControl.Text = "Barcelona"
        ProvinceLabelControl.Text = "Barcelona"

        ' The columns are added in a fixed order. Each row below fills its cells by ordinal, from
        ' 0 for Codigo to 15 for Comentario, so adding, removing or reordering a column shifts
        ' every Item index.
        Dim odt As New DataTable
        odt.Columns.Add("Codigo", GetType(Integer))
        odt.Columns.Add("Linea", GetType(Integer))
        odt.Columns.Add("Anular", GetType(Boolean))
        odt.Columns.Add("Tipo", GetType(String))
        odt.Columns.Add("FechaInicial", GetType(Date))
        ' Unlike FechaInicial, this column holds strings, so a row with no end date can store an
        ' empty string instead of a date.
        odt.Columns.Add("FechaFinal", GetType(String))
        odt.Columns.Add("Registro", GetType(String))
        odt.Columns.Add("Articulo", GetType(Decimal))
        odt.Columns.Add("Descripcion", GetType(String))
        odt.Columns.Add("TipoFacturacion", GetType(String))
        odt.Columns.Add("Precio", GetType(Decimal))
        odt.Columns.Add("Dto", GetType(Decimal))
        odt.Columns.Add("Total", GetType(Decimal))
        odt.Columns.Add("FecUltFactur", GetType(Date))
        odt.Columns.Add("FechaVto", GetType(Date))
        odt.Columns.Add("Comentario", GetType(String))

        ' The table is bound before it has rows, so that band 0 already has its columns when they
        ' are configured by name below. An unknown column name there would throw.
        OrdersGrid.DataSource = odt
        Dim oBandCab As Infragistics.Win.UltraWinGrid.UltraGridBand = OrdersGrid.DisplayLayout.Bands(0)
        ' Codigo and Linea stay in the row data but are hidden. Every sample row has Codigo 1, and
        ' Linea numbers the rows 1 to 3.
        oBandCab.Columns("Codigo").Hidden = True
        oBandCab.Columns("Linea").Hidden = True
        oBandCab.Columns("Anular").Width = 50
        oBandCab.Columns("Tipo").Width = 80
        oBandCab.Columns("FechaInicial").Width = 80
        oBandCab.Columns("FechaFinal").Width = 80
        oBandCab.Columns("Registro").Width = 110
        oBandCab.Columns("Articulo").Width = 80
        oBandCab.Columns("Descripcion").Width = 200
        oBandCab.Columns("TipoFacturacion").Width = 100
        oBandCab.Columns("Precio").Width = 80
        oBandCab.Columns("Dto").Width = 50
        oBandCab.Columns("Total").Width = 80
        oBandCab.Columns("FecUltFactur").Width = 80
        oBandCab.Columns("FechaVto").Width = 80
        oBandCab.Columns("Comentario").Width = 200

        oBandCab.Columns("Anular").Header.VisiblePosition = 0
        oBandCab.Columns("Tipo").Header.VisiblePosition = 1
        oBandCab.Columns("FechaInicial").Header.VisiblePosition = 2
        oBandCab.Columns("FechaFinal").Header.VisiblePosition = 3
        oBandCab.Columns("Registro").Header.VisiblePosition = 4
        oBandCab.Columns("Articulo").Header.VisiblePosition = 5
        oBandCab.Columns("Descripcion").Header.VisiblePosition = 6
        oBandCab.Columns("TipoFacturacion").Header.VisiblePosition = 7
        oBandCab.Columns("Precio").Header.VisiblePosition = 8
        oBandCab.Columns("Dto").Header.VisiblePosition = 9
        oBandCab.Columns("Total").Header.VisiblePosition = 10
        oBandCab.Columns("Total").Header.VisiblePosition = 11
        oBandCab.Columns("FecUltFactur").Header.VisiblePosition = 12
        oBandCab.Columns("FechaVto").Header.VisiblePosition = 13
        oBandCab.Columns("Comentario").Header.VisiblePosition = 14


        Dim orow As DataRow
        ' Monthly subscription line. FecUltFactur is 01/03/2024 and FechaVto is one month later,
        ' 01/04/2024. Total equals Precio because Dto is 0.
        orow = odt.NewRow
        orow.Item(0) = 1
        orow.Item(1) = 1
        orow.Item(2) = False
        orow.Item(3) = "Subscripción"
        orow.Item(4) = CDate("01/03/2024")
        orow.Item(5) = ""
        orow.Item(6) = "120589-01-5-A0000"
        ' Numeric values are given as strings. The DataTable converts them to each column's
        ' Decimal type when they are assigned.
        orow.Item(7) = "1001"
        orow.Item(8) = "Master Hosteleria -Android-"
        orow.Item(9) = "Mensual"
        orow.Item(10) = "52,50"
        orow.Item(11) = "0"
        orow.Item(12) = "52,50"
        orow.Item(13) = CDate("01/03/2024")
        orow.Item(14) = CDate("01/04/2024")
        orow.Item(15) = ""
        odt.Rows.Add(orow)

        ' The only sample row marked Anular. It has both a start date and an end date, one year
        ' apart.
        orow = odt.NewRow
        orow.Item(0) = 1
        orow.Item(1) = 2
        orow.Item(2) = True
        orow.Item(3) = "Registro"
        orow.Item(4) = CDate("10/03/2023")
        orow.Item(5) = "10/03/2024"
        orow.Item(6) = "245631-01-5-A0000"
        orow.Item(7) = "1001"
        orow.Item(8) = "Mantenimiento Master Hostelería"
        orow.Item(9) = "Anual"
        orow.Item(10) = "80,00"
        orow.Item(11) = "0"
        orow.Item(12) = "80,00"
        orow.Item(13) = CDate("10/03/2024")
        orow.Item(14) = CDate("10/03/2024")
        orow.Item(15) = ""
        odt.Rows.Add(orow)

        ' Annual subscription line. FechaVto is one year after FecUltFactur, from 10/03/2024 to
        ' 10/03/2025.
        orow = odt.NewRow
        orow.Item(0) = 1
        orow.Item(1) = 3
        orow.Item(2) = False
        orow.Item(3) = "Subscripción"
        orow.Item(4) = CDate("10/03/2024")
        orow.Item(5) = ""
        orow.Item(6) = "120631-01-5-A0000"
        orow.Item(7) = "1001"
        orow.Item(8) = "Master Panaderías con Gestión"
        orow.Item(9) = "Anual"
        orow.Item(10) = "150,50"
        orow.Item(11) = "0"
        orow.Item(12) = "150,50"
        orow.Item(13) = CDate("10/03/2024")
        orow.Item(14) = CDate("10/03/2025")
        orow.Item(15) = ""
        odt.Rows.Add(orow)

        ' Marks the three added rows as Unchanged, so they do not count as pending additions in
        ' the table's change tracking.
        odt.AcceptChanges()
        OrdersGrid.DataSource = odt
    End Sub

End Class
