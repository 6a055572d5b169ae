' Builds a per-article purchase and sales summary into a caller-supplied DTCV table, grouped
' either by family and subfamily or by sales department. Both shared methods run the same pipeline
' through one zTableAdapter instance: three grouped queries over purchase delivery lines,
' point-of-sale summary lines and sales delivery lines, plus one query that sums current stock.
' The movement rows are then filtered in memory by the family or department range and merged by
' article code. Purchases come first, then the two sales sources are added onto matching rows, and
' last the stock is copied onto rows already present. The merge finds rows with FindByCodigo, so
' DTCV rows are looked up by Codigo.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Stocks
Imports System.Windows.Forms
Imports CapaRecursos

Partial Public Class StockSummaryBuilder

#Region "Funciones comunes"


    ''' <summary>
    ''' Fills DSVentas with one row per article code that had purchases or sales between FechaDesde
    ''' and FechaHasta within the article and warehouse ranges, keeping only codes whose family and
    ''' subfamily fall in the given ranges. Every range is inclusive at both ends. Purchase rows are
    ''' added without first checking FindByCodigo, so the table passed in should not already hold
    ''' rows for those codes.
    ''' </summary>
    Public Shared Sub BuildStockSummary(ByVal DSVentas As DsStock.DTCVDataTable, ByVal FechaDesde As Date, ByVal FechaHasta As Date, ByVal CodArticuloDesde As Decimal, ByVal CodArticuloHasta As Decimal, ByVal CodFamiliaDesde As Decimal, ByVal CodFamiliaHasta As Decimal, ByVal CodSubfamiliaDesde As Decimal, ByVal CodSubfamiliaHasta As Decimal, ByVal CodAlmacenDesde As Decimal, ByVal CodAlmacenHasta As Decimal)

        Dim SqlSelect As String
        Dim SqlFrom As String
        Dim SqlWhere As String
        Dim SqlGroup As String
        Dim dt As DsStock.DTCompraVentaDataTable
        Dim DtResum As DsStock.DTCompraVentaDataTable
        Dim DtAlbVent As DsStock.DTCompraVentaDataTable
        Dim dta_Exist As CapaDatos.DsArticulos.Articulos_StockDataTable
        Dim rowDt As DsStock.DTCompraVentaRow
        Dim rowDtResum As DsStock.DTCompraVentaRow
        Dim rowDtAlbVent As DsStock.DTCompraVentaRow

        Dim dtrCV As DsStock.DTCVRow
        Dim rowEx As CapaDatos.DsArticulos.Articulos_StockRow

        ' One adapter and three DTCompraVenta tables act as local staging: dt receives purchases,
        ' DtResum point-of-sale summary lines and DtAlbVent sales delivery lines; none of them is
        ' returned.
        Dim da As New zTableAdapter
        dt = New DsStock.DTCompraVentaDataTable
        DtResum = New DsStock.DTCompraVentaDataTable
        DtAlbVent = New DsStock.DTCompraVentaDataTable
        dta_Exist = New CapaDatos.DsArticulos.Articulos_StockDataTable

        Dim arrWhere As String

        ' These correlated subqueries look up the article's family and subfamily in Articulos for
        ' each purchase line. They are reused as text inside the name lookups below, so the
        ' Familias and SubFamilias descriptions come from the same article row.
        Dim sqlDTO As String = "(SELECT CodFamilia FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"
        Dim sqlSFDTO As String = "(SELECT CodSubfamilia FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"

        SqlSelect = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
        SqlSelect &= "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"
        SqlSelect &= sqlDTO & " AS CodFamilia,"
        SqlSelect &= sqlSFDTO & " AS CodSubfamilia,"
        SqlSelect &= "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & sqlDTO & ") AS NomFamilia,"
        SqlSelect &= "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & sqlSFDTO & ") AS NomSubfamilia,"
        ' Purchased units count paid plus free units, scaled by the line coefficient: a line with
        ' Uds 5, Uds_Regaladas 1 and Coeficiente 12 adds (5 + 1) * 12 = 72 to UdsCompra. ImpCompra
        ' sums only the line totals.
        SqlSelect &= "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
        SqlSelect &= "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

        SqlFrom = "AlbaranesC_Lineas"

        ' The numeric limits are concatenated straight into the SQL text. Family and subfamily
        ' limits are not applied here; they are checked later against the CodFamilia and
        ' CodSubfamilia columns of the loaded rows.
        SqlWhere = "AlbaranesC_Lineas.Cod_Articulo >= " & CodArticuloDesde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "AlbaranesC_Lineas.Cod_Almacen >= " & CodAlmacenDesde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & CodAlmacenHasta & " AND "
        ' Appends the condition text that zSQL.FechaEntre returns for the line date column and the
        ' two bounds.
        SqlWhere &= zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", FechaDesde, FechaHasta)
        ' Taken alone, this fragment has an unmatched closing and opening parenthesis around a
        ' GROUP BY on the article column. Whether the statement is valid therefore depends on how
        ' Fill joins it with the select, from and group parts, so keep the same shape in all three
        ' queries.
        SqlWhere = SqlWhere & vbCrLf & ") GROUP BY (Cod_Articulo"

        SqlGroup = "AlbaranesC_Lineas.Cod_Articulo"
        da.Fill(dt, SqlSelect, SqlFrom, SqlWhere, SqlGroup, False, True, "")

        ' The same subqueries are rebuilt for the point-of-sale summary lines. Their article
        ' column is also Cod_Articulo, but the warehouse column is Almacen rather than
        ' Cod_Almacen.
        sqlDTO = "(SELECT CodFamilia FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"
        sqlSFDTO = "(SELECT CodSubfamilia FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"

        SqlSelect = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
        SqlSelect &= "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"
        SqlSelect &= sqlDTO & " AS CodFamilia,"
        SqlSelect &= sqlSFDTO & " AS CodSubfamilia,"
        SqlSelect &= "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & sqlDTO & ") AS NomFamilia,"
        SqlSelect &= "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & sqlSFDTO & ") AS NomSubfamilia,"
        ' Point-of-sale units are summed as recorded, without the free units or the coefficient
        ' used for purchases.
        SqlSelect &= "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
        SqlSelect &= "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

        SqlFrom = "ResumenVentas_Lineas"

        SqlWhere = "ResumenVentas_Lineas.Cod_Articulo >= " & CodArticuloDesde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "ResumenVentas_Lineas.Almacen >= " & CodAlmacenDesde & " AND ResumenVentas_Lineas.Almacen <= " & CodAlmacenHasta & " AND "
        SqlWhere &= zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", FechaDesde, FechaHasta)
        SqlWhere = SqlWhere & vbCrLf & ") GROUP BY (Cod_Articulo"

        SqlGroup = "ResumenVentas_Lineas.Cod_Articulo"

        da.Fill(DtResum, SqlSelect, SqlFrom, SqlWhere, SqlGroup, False, True, "")

        ' Sales delivery lines name the article column Articulo and the units Unidades, so every
        ' subquery, filter and grouping in this third query uses those names. The results are
        ' still aliased to Codigo and UdsVenta so the rows fit the same DTCompraVenta shape.
        sqlDTO = "(SELECT CodFamilia FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"
        sqlSFDTO = "(SELECT CodSubfamilia FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"

        SqlSelect = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
        SqlSelect &= "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"
        SqlSelect &= sqlDTO & " AS CodFamilia,"
        SqlSelect &= sqlSFDTO & " AS CodSubfamilia,"
        SqlSelect &= "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & sqlDTO & ") AS NomFamilia,"
        SqlSelect &= "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & sqlSFDTO & ") AS NomSubfamilia,"
        SqlSelect &= "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
        SqlSelect &= "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

        SqlFrom = "AlbaranesVenta_Lineas"

        SqlWhere = "AlbaranesVenta_Lineas.Articulo >= " & CodArticuloDesde & " AND AlbaranesVenta_Lineas.Articulo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "AlbaranesVenta_Lineas.Almacen >= " & CodAlmacenDesde & " AND AlbaranesVenta_Lineas.Almacen <= " & CodAlmacenHasta & " AND "
        SqlWhere &= zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", FechaDesde, FechaHasta)
        SqlWhere = SqlWhere & vbCrLf & ") GROUP BY (Articulo"

        SqlGroup = "AlbaranesVenta_Lineas.Articulo"
        ' After this call the three staging tables hold rows grouped by article code for each
        ' source, with family data taken from Articulos rather than from the lines.
        da.Fill(DtAlbVent, SqlSelect, SqlFrom, SqlWhere, SqlGroup, False, True, "")


        'LLENAMOS EXISTENCIAS

        SqlSelect = "Articulos_Stock.Codigo AS Codigo,SUM(Articulos_Stock.Stock_Actual) AS Stock_Actual"
        ' The left join brings in Articulos so stock can be limited by family and subfamily in
        ' SQL, unlike the movement queries. Stock is summed over every warehouse in the range, so
        ' 40 units in one warehouse and 15 in another give Stock_Actual 55 for that article.
        SqlFrom = "Articulos_Stock LEFT OUTER JOIN Articulos ON Articulos_Stock.Codigo = Articulos.Codigo"
        SqlWhere = "Articulos_Stock.Codigo >= " & CodArticuloDesde & " AND Articulos_Stock.Codigo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "Articulos.CodFamilia >= " & CodFamiliaDesde & " AND Articulos.CodFamilia <= " & CodFamiliaHasta & " AND "
        SqlWhere &= "Articulos.CodSubfamilia >= " & CodSubfamiliaDesde & " AND Articulos.CodSubfamilia <= " & CodSubfamiliaHasta & " AND "
        SqlWhere &= "Articulos_Stock.Codigo_Almacen >= " & CodAlmacenDesde & " AND Articulos_Stock.Codigo_Almacen <= " & CodAlmacenHasta
        da.Fill(dta_Exist, SqlSelect, SqlFrom, SqlWhere, "Articulos_Stock.Codigo", True, True, "Articulos_Stock.Codigo")

        ' This filter is applied with DataTable.Select to all three movement tables. Its column
        ' names match the aliases in the SELECT lists, which is why those aliases must stay
        ' CodFamilia and CodSubfamilia.
        arrWhere = "CodFamilia >= " & CodFamiliaDesde & " AND CodFamilia <= " & CodFamiliaHasta & " AND "
        arrWhere &= "CodSubfamilia >= " & CodSubfamiliaDesde & " AND CodSubfamilia <= " & CodSubfamiliaHasta

        ' Purchases seed the result: each filtered row, taken in code order, becomes a new DTCV
        ' row with sales set to zero so the later loops can add onto it.
        For Each rowDt In dt.Select(arrWhere, "Codigo")
            dtrCV = DSVentas.NewDTCVRow

            dtrCV.Codigo = rowDt.Codigo
            ' A null description, as when no article or family row matches the code, becomes an
            ' empty string, so the DTCV name columns are always filled.
            If rowDt.IsNombreNull Then
                dtrCV.Nombre = ""
            Else
                dtrCV.Nombre = rowDt.Nombre
            End If
            dtrCV.CodFamilia = rowDt.CodFamilia
            If rowDt.IsNomFamiliaNull Then
                dtrCV.NomFamilia = ""
            Else
                dtrCV.NomFamilia = rowDt.NomFamilia
            End If
            dtrCV.CodSubfamilia = rowDt.CodSubfamilia
            If rowDt.IsNomSubfamiliaNull Then
                dtrCV.NomSubfamilia = ""
            Else
                dtrCV.NomSubfamilia = rowDt.NomSubfamilia
            End If
            dtrCV.UdsCompra = rowDt.UdsCompra
            dtrCV.ImpCompra = rowDt.ImpCompra

            dtrCV.UdsVenta = 0
            dtrCV.ImpVenta = 0

            DSVentas.AddDTCVRow(dtrCV)

        Next

        ' Point-of-sale sales merge by code. An article already seeded by a purchase gets its
        ' sales added; otherwise a new row is created with zero purchase figures and the family
        ' data from this source.
        For Each rowDtResum In DtResum.Select(arrWhere, "Codigo")
            dtrCV = DSVentas.FindByCodigo(rowDtResum.Codigo)

            If dtrCV Is Nothing Then
                dtrCV = DSVentas.NewDTCVRow
                dtrCV.Codigo = rowDtResum.Codigo
                If rowDtResum.IsNombreNull Then
                    dtrCV.Nombre = ""
                Else
                    dtrCV.Nombre = rowDtResum.Nombre
                End If
                dtrCV.CodFamilia = rowDtResum.CodFamilia
                If rowDtResum.IsNomFamiliaNull Then
                    dtrCV.NomFamilia = ""
                Else
                    dtrCV.NomFamilia = rowDtResum.NomFamilia
                End If
                dtrCV.CodSubfamilia = rowDtResum.CodSubfamilia
                If rowDtResum.IsNomSubfamiliaNull Then
                    dtrCV.NomSubfamilia = ""
                Else
                    dtrCV.NomSubfamilia = rowDtResum.NomSubfamilia
                End If
                dtrCV.UdsCompra = 0
                dtrCV.ImpCompra = 0
                dtrCV.UdsVenta = rowDtResum.UdsVenta
                dtrCV.ImpVenta = rowDtResum.ImpVenta

                DSVentas.AddDTCVRow(dtrCV)
            Else
                ' The sales columns are added to rather than assigned because the delivery-note
                ' loop below adds to the same columns. An article with 3 units and 30 here and 2
                ' units and 25 from delivery notes ends with UdsVenta 5 and ImpVenta 55.
                dtrCV.UdsVenta += rowDtResum.UdsVenta

                dtrCV.ImpVenta += rowDtResum.ImpVenta
            End If

        Next

        ' Sales delivery lines merge the same way, so a code present in any of the three sources
        ' yields one DTCV row.
        For Each rowDtAlbVent In DtAlbVent.Select(arrWhere, "Codigo")
            dtrCV = DSVentas.FindByCodigo(rowDtAlbVent.Codigo)

            If dtrCV Is Nothing Then
                dtrCV = DSVentas.NewDTCVRow
                dtrCV.Codigo = rowDtAlbVent.Codigo
                If rowDtAlbVent.IsNombreNull Then
                    dtrCV.Nombre = ""
                Else
                    dtrCV.Nombre = rowDtAlbVent.Nombre
                End If
                dtrCV.CodFamilia = rowDtAlbVent.CodFamilia
                If rowDtAlbVent.IsNomFamiliaNull Then
                    dtrCV.NomFamilia = ""
                Else
                    dtrCV.NomFamilia = rowDtAlbVent.NomFamilia
                End If
                dtrCV.CodSubfamilia = rowDtAlbVent.CodSubfamilia
                If rowDtAlbVent.IsNomSubfamiliaNull Then
                    dtrCV.NomSubfamilia = ""
                Else
                    dtrCV.NomSubfamilia = rowDtAlbVent.NomSubfamilia
                End If
                dtrCV.UdsCompra = 0
                dtrCV.ImpCompra = 0
                dtrCV.UdsVenta = rowDtAlbVent.UdsVenta
                dtrCV.ImpVenta = rowDtAlbVent.ImpVenta

                DSVentas.AddDTCVRow(dtrCV)
            Else
                dtrCV.UdsVenta += rowDtAlbVent.UdsVenta
                dtrCV.ImpVenta += rowDtAlbVent.ImpVenta
            End If

        Next

        ' Stock is handled last and only updates rows already built. Articles with stock but no
        ' movement in the period are not added, and rows with no matching stock record never have
        ' SA assigned here.
        For Each rowEx In dta_Exist.Select
            dtrCV = DSVentas.FindByCodigo(rowEx.Codigo)
            If Not dtrCV Is Nothing Then
                ' SA receives the stock summed across the whole warehouse range, not a
                ' per-warehouse figure.
                dtrCV.SA = rowEx.Stock_Actual
            End If
        Next

    End Sub


    ''' <summary>
    ''' Runs the same pipeline as BuildStockSummary but groups by sales department. The department
    ''' code from Articulos.Cod_Depto_Venta and its description from Departamentos are stored in the
    ''' CodFamilia and NomFamilia columns. CodFamiliaDesde and CodFamiliaHasta bound the department
    ''' range, and there is no subfamily filter.
    ''' </summary>
    Public Shared Sub BuildDepartmentSummary(ByVal DSVentas As DsStock.DTCVDataTable, ByVal FechaDesde As Date, ByVal FechaHasta As Date, ByVal CodArticuloDesde As Decimal, ByVal CodArticuloHasta As Decimal, ByVal CodFamiliaDesde As Decimal, ByVal CodFamiliaHasta As Decimal, ByVal CodAlmacenDesde As Decimal, ByVal CodAlmacenHasta As Decimal)

        Dim SqlSelect As String
        Dim SqlFrom As String
        Dim SqlWhere As String
        Dim SqlGroup As String
        Dim dt As DsStock.DTCompraVentaDataTable
        Dim DtResum As DsStock.DTCompraVentaDataTable
        Dim DtAlbVent As DsStock.DTCompraVentaDataTable
        Dim dta_Exist As CapaDatos.DsArticulos.Articulos_StockDataTable
        Dim rowDt As DsStock.DTCompraVentaRow
        Dim rowDtResum As DsStock.DTCompraVentaRow
        Dim rowDtAlbVent As DsStock.DTCompraVentaRow

        Dim dtrCV As DsStock.DTCVRow
        Dim rowEx As CapaDatos.DsArticulos.Articulos_StockRow


        Dim da As New zTableAdapter
        dt = New DsStock.DTCompraVentaDataTable
        DtResum = New DsStock.DTCompraVentaDataTable
        DtAlbVent = New DsStock.DTCompraVentaDataTable
        dta_Exist = New CapaDatos.DsArticulos.Articulos_StockDataTable


        ' Only one correlated subquery is needed because no subfamily is looked up; it feeds both
        ' the CodFamilia column and the Departamentos name lookup.
        Dim sqlDTO As String = "(SELECT Cod_Depto_Venta FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"

        SqlSelect = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
        SqlSelect &= "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"
        ' The department code is aliased as CodFamilia so the rows fit DTCompraVenta and the
        ' in-memory filter below can compare department codes through the family column.
        SqlSelect &= sqlDTO & " AS CodFamilia,"
        SqlSelect &= "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & sqlDTO & ") AS NomFamilia,"
        SqlSelect &= "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
        SqlSelect &= "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

        SqlFrom = "AlbaranesC_Lineas"

        SqlWhere = "AlbaranesC_Lineas.Cod_Articulo >= " & CodArticuloDesde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "AlbaranesC_Lineas.Cod_Almacen >= " & CodAlmacenDesde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & CodAlmacenHasta & " AND "
        SqlWhere &= zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", FechaDesde, FechaHasta)
        SqlWhere = SqlWhere & vbCrLf & ") GROUP BY (Cod_Articulo"

        SqlGroup = "AlbaranesC_Lineas.Cod_Articulo"
        da.Fill(dt, SqlSelect, SqlFrom, SqlWhere, SqlGroup, False, True, "")

        'VALORES RESUMEN DE VENTAS PUNTOS VENTA
        sqlDTO = "(SELECT Cod_Depto_Venta FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"

        SqlSelect = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
        SqlSelect &= "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"
        SqlSelect &= sqlDTO & " AS CodFamilia,"
        SqlSelect &= "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & sqlDTO & ") AS NomFamilia,"
        SqlSelect &= "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
        SqlSelect &= "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

        SqlFrom = "ResumenVentas_Lineas"

        SqlWhere = "ResumenVentas_Lineas.Cod_Articulo >= " & CodArticuloDesde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "ResumenVentas_Lineas.Almacen >= " & CodAlmacenDesde & " AND ResumenVentas_Lineas.Almacen <= " & CodAlmacenHasta & " AND "
        SqlWhere &= zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", FechaDesde, FechaHasta)
        SqlWhere = SqlWhere & vbCrLf & ") GROUP BY (Cod_Articulo"

        SqlGroup = "ResumenVentas_Lineas.Cod_Articulo"

        da.Fill(DtResum, SqlSelect, SqlFrom, SqlWhere, SqlGroup, False, True, "")

        'VENTAS
        sqlDTO = "(SELECT Cod_Depto_Venta FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"

        ' Sales delivery lines again use Articulo and Unidades, matching the third query of
        ' BuildStockSummary.
        SqlSelect = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
        SqlSelect &= "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"
        SqlSelect &= sqlDTO & " AS CodFamilia,"
        SqlSelect &= "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & sqlDTO & ") AS NomFamilia,"
        SqlSelect &= "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
        SqlSelect &= "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

        SqlFrom = "AlbaranesVenta_Lineas"

        SqlWhere = "AlbaranesVenta_Lineas.Articulo >= " & CodArticuloDesde & " AND AlbaranesVenta_Lineas.Articulo <= " & CodArticuloHasta & " AND "
        SqlWhere &= "AlbaranesVenta_Lineas.Almacen >= " & CodAlmacenDesde & " AND AlbaranesVenta_Lineas.Almacen <= " & CodAlmacenHasta & " AND "
        SqlWhere &= zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", FechaDesde, FechaHasta)
        SqlWhere = SqlWhere & vbCrLf & ") GROUP BY (Articulo"

        SqlGroup = "AlbaranesVenta_Lineas.Articulo"
        da.Fill(DtAlbVent, SqlSelect, SqlFrom, SqlWhere, SqlGroup, False, True, "")

        'LLENAMOS EXISTENCIAS

        SqlSelect = "Articulos_Stock.Codigo AS Codigo,SUM(Articulos_Stock.Stock_Actual) AS Stock_Actual"
        SqlFrom = "Articulos_Stock LEFT OUTER JOIN Articulos ON Articulos_Stock.Codigo = Articulos.Codigo"
        SqlWhere = "Articulos_Stock.Codigo >= " & CodArticuloDesde & " AND Articulos_Stock.Codigo <= " & CodArticuloHasta & " AND "
        ' For stock, the department range is enforced in SQL, matching the in-memory filter
        ' applied to the movement tables.
        SqlWhere &= "Articulos.Cod_Depto_Venta >= " & CodFamiliaDesde & " AND Articulos.Cod_Depto_Venta <= " & CodFamiliaHasta & " AND "
        SqlWhere &= "Articulos_Stock.Codigo_Almacen >= " & CodAlmacenDesde & " AND Articulos_Stock.Codigo_Almacen <= " & CodAlmacenHasta
        da.Fill(dta_Exist, SqlSelect, SqlFrom, SqlWhere, "Articulos_Stock.Codigo", True, True, "Articulos_Stock.Codigo")

        ' SqlWhere is reused as the DataTable.Select filter once every query has run. It tests
        ' only CodFamilia, which here holds the department code.
        SqlWhere = "CodFamilia >= " & CodFamiliaDesde & " AND CodFamilia <= " & CodFamiliaHasta

        For Each rowDt In dt.Select(SqlWhere, "Codigo")
            dtrCV = DSVentas.NewDTCVRow

            dtrCV.Codigo = rowDt.Codigo
            If rowDt.IsNombreNull Then
                dtrCV.Nombre = ""
            Else
                dtrCV.Nombre = rowDt.Nombre
            End If
            dtrCV.CodFamilia = rowDt.CodFamilia
            If rowDt.IsNomFamiliaNull Then
                dtrCV.NomFamilia = ""
            Else
                dtrCV.NomFamilia = rowDt.NomFamilia
            End If
            ' The subfamily columns get 0 and an empty string because this summary has no
            ' subfamily level.
            dtrCV.CodSubfamilia = 0
            dtrCV.NomSubfamilia = ""

            dtrCV.UdsCompra = rowDt.UdsCompra
            dtrCV.ImpCompra = rowDt.ImpCompra

            dtrCV.UdsVenta = 0
            dtrCV.ImpVenta = 0

            DSVentas.AddDTCVRow(dtrCV)

        Next

        ' Each point-of-sale row either adds to the purchase-seeded row for the same code or
        ' creates a new row with zero purchases.
        For Each rowDtResum In DtResum.Select(SqlWhere, "Codigo")
            dtrCV = DSVentas.FindByCodigo(rowDtResum.Codigo)

            If dtrCV Is Nothing Then

                dtrCV = DSVentas.NewDTCVRow

                dtrCV.Codigo = rowDtResum.Codigo
                If rowDtResum.IsNombreNull Then
                    dtrCV.Nombre = ""
                Else
                    dtrCV.Nombre = rowDtResum.Nombre
                End If
                dtrCV.CodFamilia = rowDtResum.CodFamilia
                If rowDtResum.IsNomFamiliaNull Then
                    dtrCV.NomFamilia = ""
                Else
                    dtrCV.NomFamilia = rowDtResum.NomFamilia
                End If
                dtrCV.CodSubfamilia = 0
                dtrCV.NomSubfamilia = ""

                dtrCV.UdsCompra = 0
                dtrCV.ImpCompra = 0

                dtrCV.UdsVenta = rowDtResum.UdsVenta
                dtrCV.ImpVenta = rowDtResum.ImpVenta

                DSVentas.AddDTCVRow(dtrCV)
            Else
                dtrCV.UdsVenta += rowDtResum.UdsVenta
                dtrCV.ImpVenta += rowDtResum.ImpVenta
            End If
        Next

        ' Sales delivery rows merge the same way, so each article's UdsVenta and ImpVenta end as
        ' the sum of both sales sources.
        For Each rowDtAlbVent In DtAlbVent.Select(SqlWhere, "Codigo")
            dtrCV = DSVentas.FindByCodigo(rowDtAlbVent.Codigo)

            If dtrCV Is Nothing Then

                dtrCV = DSVentas.NewDTCVRow

                dtrCV.Codigo = rowDtAlbVent.Codigo
                If rowDtAlbVent.IsNombreNull Then
                    dtrCV.Nombre = ""
                Else
                    dtrCV.Nombre = rowDtAlbVent.Nombre
                End If
                dtrCV.CodFamilia = rowDtAlbVent.CodFamilia
                If rowDtAlbVent.IsNomFamiliaNull Then
                    dtrCV.NomFamilia = ""
                Else
                    dtrCV.NomFamilia = rowDtAlbVent.NomFamilia
                End If
                dtrCV.CodSubfamilia = 0
                dtrCV.NomSubfamilia = ""

                dtrCV.UdsCompra = 0
                dtrCV.ImpCompra = 0

                dtrCV.UdsVenta = rowDtAlbVent.UdsVenta
                dtrCV.ImpVenta = rowDtAlbVent.ImpVenta

                DSVentas.AddDTCVRow(dtrCV)
            Else
                dtrCV.UdsVenta += rowDtAlbVent.UdsVenta
                dtrCV.ImpVenta += rowDtAlbVent.ImpVenta
            End If
        Next

        ' Stock is copied only onto rows built above, as in BuildStockSummary, so articles without
        ' movement in the period get no row.
        For Each rowEx In dta_Exist.Select
            dtrCV = DSVentas.FindByCodigo(rowEx.Codigo)
            If Not dtrCV Is Nothing Then
                dtrCV.SA = rowEx.Stock_Actual
            End If
        Next

    End Sub


#End Region

End Class
