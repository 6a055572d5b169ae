' Builds a purchase-against-sales summary for stock reports, and holds helpers for delivery-note
' lines: gift units from a supplier promotion, whether an article is broken down into its recipe,
' and due-date schedules. FillSalesPurchaseSummary runs three grouped queries per call: purchase
' delivery-note lines, summarized sales lines and direct sales delivery-note lines. Each query
' fills its own scratch table. The results are then merged into the caller's table, keyed by
' Codigo, with purchases going in first and both sales sources added onto them. The tipo value
' decides whether the key is the article, the family and subfamily pair, or the sales department.
' CalcularVencimientos depends on SiguienteDiaPago to move each raw due date onto a payment day,
' while the other helpers stand alone.
Imports CapaDatos_Stocks
Imports CapaUtil

Partial Public Class StockSummaryBuilder

    ''' <summary>
    ''' Fills tBalance with one row per key, holding purchase units and amount beside sales units
    ''' and amount for the given date, article and warehouse ranges. tipo 1 keys by article. tipo 2
    ''' keys by article, fills in family and subfamily, and filters on them. tipo 3 keys by article
    ''' and carries the sales department in the family columns. tipo 4 keys by family and subfamily,
    ''' and tipo 5 by department. All five run the same three queries and differ only in the extra
    ''' columns and in how rows are merged.
    ''' </summary>
    Public Shared Sub FillSalesPurchaseSummary(ByVal tipo As Integer, ByVal tBalance As DsStock.DTCompraVentaDataTable, ByVal fecha_desde As Date, ByVal fecha_hasta As Date, ByVal articulo_desde As Decimal, ByVal articulo_hasta As Decimal, ByVal CodFamilia_desde As Decimal, ByVal CodFamilia_hasta As Decimal, ByVal CodSubFamilia_desde As Decimal, ByVal CodSubFamilia_hasta As Decimal, ByVal CodFamilia_desde2 As Decimal, ByVal CodFamilia_hasta2 As Decimal, ByVal codAlmacen_desde As Decimal, ByVal codAlmacen_hasta As Decimal)

        ' Each query rebuilds all four parts of its text from scratch, so nothing from one query
        ' carries into the next. In cases 2 to 5, where is reused afterwards as an in-memory
        ' filter expression.
        Dim res, where, from, order As String
        ' The scratch tables are the same typed table as tBalance, so the merge loops can copy
        ' columns straight across. They are written only by the queries and only read afterwards.
        Dim tCompras As New DsStock.DTCompraVentaDataTable
        Dim tVentas As New DsStock.DTCompraVentaDataTable
        Dim tVentas_Directa As New DsStock.DTCompraVentaDataTable

        ' rBalance is either the row being built or the existing row being added to. The other
        ' three hold the current source row of each merge loop.
        Dim rCompra, rVenta, rVenta_Directa, rBalance As DsStock.DTCompraVentaRow

        ' A single adapter runs the three queries of whichever case is taken.
        Dim ta As New zTableAdapter

        ' A tipo that matches no case runs no query and adds nothing to tBalance.
        Select Case tipo

            ' This case works at article level with no family filter: each query groups by
            ' article, and tBalance is keyed on the article code itself.
            Case 1 'Por Articulo

                '----------------------------------------
                ' CREAMOS TABLA DE COMPRAS
                '-------------------------------------
                res = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
                ' The description comes from a subquery correlated on the grouped article column
                ' instead of from the joined Articulos columns. This keeps the select list valid
                ' under a GROUP BY on Cod_Articulo.
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"
                ' Purchase units count paid and gift units together, scaled by the line
                ' coefficient. A line of 10 units plus 2 free with coefficient 6 adds (10 + 2) × 6
                ' = 72 to the article's total. The SUM runs over the article group.
                res += "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
                ' The amount is the plain sum of stored line totals, with no coefficient applied.
                res += "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

                ' The inner join on Articulos is what lets the filter test Articulo_Inactivo.
                ' Lines whose article code has no Articulos row are left out entirely.
                from = "AlbaranesC_Lineas INNER JOIN Articulos ON AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo"

                ' All bounds are inclusive, and the numeric codes are concatenated into the SQL
                ' text. zSQL.FechaEntre supplies the date condition on the line's own Fecha, and
                ' only lines of active articles count.
                where = "AlbaranesC_Lineas.Cod_Articulo >= " & articulo_desde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesC_Lineas.Cod_Almacen >= " & codAlmacen_desde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                ' The order only affects how the scratch table is filled. The merge finds rows by
                ' key, so totals do not depend on it.
                order = "AlbaranesC_Lineas.Cod_Articulo"

                ' The text appended after the filter closes one parenthesis and opens another, so
                ' it depends on being placed inside a parenthesised where clause. The resulting
                ' GROUP BY Cod_Articulo makes every SUM per article, giving one scratch row per
                ' article.
                ta.Fill(tCompras, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS RESUMIDAS
                '-------------------------------------

                res = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
                ' This is the same naming subquery as for purchases, correlated on the summary
                ' line's article code.
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"
                ' Summarized sales count plain units, with no gift units and no coefficient,
                ' unlike the purchase formula.
                res += "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
                res += "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

                ' The join on Articulos again excludes inactive articles and lines whose article
                ' is unknown.
                from = "ResumenVentas_Lineas INNER JOIN Articulos ON ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The same article, warehouse and date ranges as the purchase query apply here, so
                ' both sides of the balance cover the same scope. The warehouse here is the
                ' Almacen column.
                where = "ResumenVentas_Lineas.Cod_Articulo >= " & articulo_desde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "ResumenVentas_Lineas.Almacen >= " & codAlmacen_desde & " AND ResumenVentas_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "ResumenVentas_Lineas.Cod_Articulo"

                ' Fills tVentas with one row per article sold through the summarized sales lines,
                ' grouped the same way as purchases.
                ta.Fill(tVentas, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS DIRECTAS
                '-------------------------------------

                res = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
                ' Direct sales lines name their article column Articulo, so every correlation and
                ' condition in this query uses that column.
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"
                ' Direct sales count the Unidades column without any coefficient.
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

                ' As with the other two sources, only articles with a matching Articulos row take
                ' part.
                from = "AlbaranesVenta_Lineas INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo=Articulos.Codigo"

                ' These are the same ranges again, so all three sources are filtered alike.
                where = "AlbaranesVenta_Lineas.Articulo >= " & articulo_desde & " AND AlbaranesVenta_Lineas.Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesVenta_Lineas.Almacen >= " & codAlmacen_desde & " AND AlbaranesVenta_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesVenta_Lineas.Articulo"

                ' The grouping names Articulo because that is the article column of these lines.
                ta.Fill(tVentas_Directa, res, from, where & vbCrLf & ") GROUP BY (Articulo", order, False, True, "")

                '-----------------------------------------
                'AÑADIMOS LOS ARTICULOS DE LOS TRES GRUPOS
                '-----------------------------------------

                For Each rCompra In tCompras.Select()

                    ' Purchases go in first and without a lookup. Each grouped purchase row is a
                    ' different article, so tBalance must not already hold any of these codes, or
                    ' AddDTCompraVentaRow fails on the duplicate key.
                    rBalance = tBalance.NewDTCompraVentaRow

                    rBalance.Codigo = rCompra.Codigo

                    ' The description can be null even though the article exists, and an empty
                    ' string is stored instead.
                    If rCompra.IsNombreNull Then
                        rBalance.Nombre = ""
                    Else
                        rBalance.Nombre = rCompra.Nombre
                    End If

                    ' Article level carries no family data, so the family and subfamily columns
                    ' get zero and empty.
                    rBalance.CodFamilia = 0
                    rBalance.NomFamilia = ""

                    rBalance.CodSubfamilia = 0
                    rBalance.NomSubfamilia = ""

                    ' Purchase figures are copied as the query summed them.
                    rBalance.UdsCompra = rCompra.UdsCompra
                    rBalance.ImpCompra = rCompra.ImpCompra

                    ' Sales start at zero so that both sales loops can add onto them.
                    rBalance.UdsVenta = 0
                    rBalance.ImpVenta = 0

                    ' Once added, the row is visible to FindByCodigo in the sales loops below.
                    tBalance.AddDTCompraVentaRow(rBalance)

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS EL RESUMEN DE VENTAS MENOS PARTICULAR
                '-----------------------------------------------

                For Each rVenta In tVentas.Select()

                    ' FindByCodigo looks up tBalance by its key. An article already present from
                    ' purchases gets its sales added, and one sold but not bought gets a new row
                    ' with zero purchases.
                    rBalance = tBalance.FindByCodigo(rVenta.Codigo)
                    If rBalance Is Nothing Then
                        ' This is an article sold without any purchase in the ranges.
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = rVenta.Codigo
                        If rVenta.IsNombreNull Then
                            rBalance.Nombre = ""
                        Else
                            rBalance.Nombre = rVenta.Nombre
                        End If

                        rBalance.CodFamilia = 0
                        rBalance.NomFamilia = ""

                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        ' With no purchases for the article, the purchase side is zero.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta.UdsVenta
                        rBalance.ImpVenta = rVenta.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Adding rather than assigning matters because the direct-sales loop below
                        ' adds onto the same row. An article with 5 units in summarized sales and
                        ' 3 in direct sales ends with UdsVenta 8.
                        rBalance.UdsVenta += rVenta.UdsVenta
                        rBalance.ImpVenta += rVenta.ImpVenta
                    End If

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS ALBARANES DE VENTA DIRECTA
                '-----------------------------------------------

                For Each rVenta_Directa In tVentas_Directa.Select()

                    ' Direct sales merge in the same way, so each article's UdsVenta and ImpVenta
                    ' are the combined totals of both sales sources.
                    rBalance = tBalance.FindByCodigo(rVenta_Directa.Codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = rVenta_Directa.Codigo
                        If rVenta_Directa.IsNombreNull Then
                            rBalance.Nombre = ""
                        Else
                            rBalance.Nombre = rVenta_Directa.Nombre
                        End If

                        rBalance.CodFamilia = 0
                        rBalance.NomFamilia = ""

                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        ' A row first created here was neither bought nor sold through summarized
                        ' sales in the ranges.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta_Directa.UdsVenta
                        rBalance.ImpVenta = rVenta_Directa.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' This adds onto a row created by purchases or summarized sales.
                        rBalance.UdsVenta += rVenta_Directa.UdsVenta
                        rBalance.ImpVenta += rVenta_Directa.ImpVenta
                    End If

                Next


            ' This case is article level again, but with family and subfamily codes and names
            ' filled in and filtered on those ranges.
            Case 2 'Por Articulo Con Familia

                '----------------------------------------
                ' CREAMOS TABLA DE COMPRAS
                '-------------------------------------
                Dim codFam, codSubfam As String

                ' The family and subfamily expressions are kept as text so each can serve both as
                ' a column and inside the name lookups. They are correlated on the purchase line's
                ' article and rebuilt for the other two sources.
                codFam = "(SELECT CodFamilia FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"
                codSubfam = "(SELECT CodSubfamilia FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"

                res = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                ' Aliasing the expressions as CodFamilia and CodSubfamilia fills the typed table's
                ' columns, which the in-memory filter reads later.
                res += codFam & " AS CodFamilia,"
                res += codSubfam & " AS CodSubfamilia,"

                ' The family name comes from feeding the family subquery into Familias. A code
                ' with no Familias row gives a null name, which is stored as empty later.
                res += "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & codFam & ") AS NomFamilia,"
                ' The subfamily name is looked up by subfamily code alone in SubFamilias.
                res += "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & codSubfam & ") AS NomSubfamilia,"

                ' The unit and amount formulas are the same as in case 1; only the descriptive
                ' columns differ.
                res += "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
                res += "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

                from = "AlbaranesC_Lineas INNER JOIN Articulos ON AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The family and subfamily ranges are not part of this SQL. They are applied
                ' afterwards to the scratch tables.
                where = "AlbaranesC_Lineas.Cod_Articulo >= " & articulo_desde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesC_Lineas.Cod_Almacen >= " & codAlmacen_desde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesC_Lineas.Cod_Articulo"

                ' Each scratch row now carries its article's family and subfamily alongside the
                ' totals.
                ta.Fill(tCompras, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS RESUMIDAS
                '-------------------------------------

                codFam = "(SELECT CodFamilia FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"
                ' The expressions must be rebuilt against the summary lines, because the
                ' correlated subqueries have to name the table of the current query.
                codSubfam = "(SELECT CodSubfamilia FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"

                res = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                ' The same column aliases as in the purchase query keep the scratch tables uniform
                ' for the filter and the merge.
                res += codFam & " AS CodFamilia,"
                res += codSubfam & " AS CodSubfamilia,"

                res += "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & codFam & ") AS NomFamilia,"
                res += "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & codSubfam & ") AS NomSubfamilia,"

                ' Units and amount follow the case 1 formulas for summarized sales.
                res += "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
                res += "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

                from = "ResumenVentas_Lineas INNER JOIN Articulos ON ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo"

                where = "ResumenVentas_Lineas.Cod_Articulo >= " & articulo_desde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "ResumenVentas_Lineas.Almacen >= " & codAlmacen_desde & " AND ResumenVentas_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "ResumenVentas_Lineas.Cod_Articulo"

                ' Fills tVentas grouped by article, family data included.
                ta.Fill(tVentas, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS DIRECTAS
                '-------------------------------------

                codFam = "(SELECT CodFamilia FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"
                ' The expressions are rebuilt once more, now against the direct sales lines and
                ' their Articulo column.
                codSubfam = "(SELECT CodSubfamilia FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"

                res = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"

                res += codFam & " AS CodFamilia,"
                res += codSubfam & " AS CodSubfamilia,"

                res += "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & codFam & ") AS NomFamilia,"
                res += "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & codSubfam & ") AS NomSubfamilia,"

                ' Units and amount follow the case 1 formulas for direct sales.
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

                from = "AlbaranesVenta_Lineas INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo=Articulos.Codigo"

                where = "AlbaranesVenta_Lineas.Articulo >= " & articulo_desde & " AND AlbaranesVenta_Lineas.Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesVenta_Lineas.Almacen >= " & codAlmacen_desde & " AND AlbaranesVenta_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesVenta_Lineas.Articulo"

                ' After this call all three scratch tables hold every matching article, whatever
                ' its family.
                ta.Fill(tVentas_Directa, res, from, where & vbCrLf & ") GROUP BY (Articulo", order, False, True, "")

                '-----------------------------------------
                'AÑADIMOS LOS ARTICULOS DE LOS TRES GRUPOS
                '-----------------------------------------
                where = "CodFamilia >= " & CodFamilia_desde & " AND CodFamilia <= " & CodFamilia_hasta & " AND "
                where += "CodSubfamilia >= " & CodSubFamilia_desde & " AND CodSubfamilia <= " & CodSubFamilia_hasta

                ' where is now a DataTable filter expression on the scratch tables' own columns,
                ' not SQL. It keeps rows whose family and subfamily both fall in their inclusive
                ' ranges, and all three loops use it sorted by Codigo. An article outside the
                ' ranges drops out of every source and never reaches tBalance. Purchases again go
                ' in without a lookup.
                For Each rCompra In tCompras.Select(where, "Codigo")

                    rBalance = tBalance.NewDTCompraVentaRow

                    rBalance.Codigo = rCompra.Codigo
                    ' A null article description becomes an empty string.
                    If rCompra.IsNombreNull Then
                        rBalance.Nombre = ""
                    Else
                        rBalance.Nombre = rCompra.Nombre
                    End If

                    ' Codes are copied as read, and only the names get the null-to-empty
                    ' treatment.
                    rBalance.CodFamilia = rCompra.CodFamilia
                    If rCompra.IsNomFamiliaNull Then
                        rBalance.NomFamilia = ""
                    Else
                        rBalance.NomFamilia = rCompra.NomFamilia
                    End If

                    rBalance.CodSubfamilia = rCompra.CodSubfamilia
                    If rCompra.IsNomSubfamiliaNull Then
                        rBalance.NomSubfamilia = ""
                    Else
                        rBalance.NomSubfamilia = rCompra.NomSubfamilia
                    End If

                    ' Purchase figures are copied straight from the grouped row.
                    rBalance.UdsCompra = rCompra.UdsCompra
                    rBalance.ImpCompra = rCompra.ImpCompra

                    ' Sales start at zero for the two sales loops to add onto.
                    rBalance.UdsVenta = 0
                    rBalance.ImpVenta = 0

                    tBalance.AddDTCompraVentaRow(rBalance)

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS EL RESUMEN DE VENTAS MENOS PARTICULAR
                '-----------------------------------------------

                For Each rVenta In tVentas.Select(where, "Codigo")

                    ' An article that was also bought keeps the family data from its purchase row.
                    ' Otherwise the sales row supplies it.
                    rBalance = tBalance.FindByCodigo(rVenta.Codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = rVenta.Codigo
                        If rVenta.IsNombreNull Then
                            rBalance.Nombre = ""
                        Else
                            rBalance.Nombre = rVenta.Nombre
                        End If

                        ' These family and subfamily codes come from the summary query's own
                        ' subqueries.
                        rBalance.CodFamilia = rVenta.CodFamilia

                        If rVenta.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta.NomFamilia
                        End If

                        rBalance.CodSubfamilia = rVenta.CodSubfamilia

                        If rVenta.IsNomSubfamiliaNull Then
                            rBalance.NomSubfamilia = ""
                        Else
                            rBalance.NomSubfamilia = rVenta.NomSubfamilia
                        End If

                        ' The article had no purchase in the ranges.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta.UdsVenta
                        rBalance.ImpVenta = rVenta.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Summarized sales of an already listed article are added onto it.
                        rBalance.UdsVenta += rVenta.UdsVenta
                        rBalance.ImpVenta += rVenta.ImpVenta
                    End If

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS ALBARANES DE VENTA DIRECTA
                '-----------------------------------------------

                For Each rVenta_Directa In tVentas_Directa.Select(where, "Codigo")

                    ' Direct sales merge the same way, filtered by the same ranges.
                    rBalance = tBalance.FindByCodigo(rVenta_Directa.Codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = rVenta_Directa.Codigo
                        If rVenta_Directa.IsNombreNull Then
                            rBalance.Nombre = ""
                        Else
                            rBalance.Nombre = rVenta_Directa.Nombre
                        End If

                        ' The family data is taken from the direct sales query when the article
                        ' first appears here.
                        rBalance.CodFamilia = rVenta_Directa.CodFamilia

                        If rVenta_Directa.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta_Directa.NomFamilia
                        End If

                        rBalance.CodSubfamilia = rVenta_Directa.CodSubfamilia

                        If rVenta_Directa.IsNomSubfamiliaNull Then
                            rBalance.NomSubfamilia = ""
                        Else
                            rBalance.NomSubfamilia = rVenta_Directa.NomSubfamilia
                        End If

                        ' This row has sales only.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta_Directa.UdsVenta
                        rBalance.ImpVenta = rVenta_Directa.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' This adds onto a row created by purchases or summarized sales.
                        rBalance.UdsVenta += rVenta_Directa.UdsVenta
                        rBalance.ImpVenta += rVenta_Directa.ImpVenta
                    End If

                Next

            ' This case is article level, but the sales department's code and name travel in the
            ' CodFamilia and NomFamilia columns, and the subfamily columns stay zero.
            Case 3 'ARTICULOS POR GUPOS DE DEPARTAMENTO

                '----------------------------------------
                ' CREAMOS TABLA DE COMPRAS
                '-------------------------------------
                Dim codDpto As String

                ' Cod_Depto_Venta of the purchase line's article is aliased as CodFamilia below,
                ' so the shared row type and the later filter can use it.
                codDpto = "(SELECT Cod_Depto_Venta FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"

                res = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                ' The department code fills the family column slot.
                res += codDpto & " AS CodFamilia,"
                ' The department name comes from Departamentos and is null when the code has no
                ' row there.
                res += "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & codDpto & ") AS NomFamilia,"

                ' Purchase units and amount use the same formulas as the other cases.
                res += "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
                res += "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

                from = "AlbaranesC_Lineas INNER JOIN Articulos ON AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The department range is applied in memory afterwards, as the family ranges were
                ' in case 2.
                where = "AlbaranesC_Lineas.Cod_Articulo >= " & articulo_desde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesC_Lineas.Cod_Almacen >= " & codAlmacen_desde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesC_Lineas.Cod_Articulo"

                ' Fills tCompras with one row per article, department included.
                ta.Fill(tCompras, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS RESUMIDAS
                '-------------------------------------

                codDpto = "(SELECT Cod_Depto_Venta FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"


                ' The department expression is rebuilt against the summary lines before this
                ' select list is built.
                res = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                ' The same alias keeps the department in CodFamilia for the summary rows as well.
                res += codDpto & " AS CodFamilia,"
                res += "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & codDpto & ") AS NomFamilia,"

                ' Summarized sales units are plain units.
                res += "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
                res += "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

                from = "ResumenVentas_Lineas INNER JOIN Articulos ON ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The ranges are the same as for purchases.
                where = "ResumenVentas_Lineas.Cod_Articulo >= " & articulo_desde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "ResumenVentas_Lineas.Almacen >= " & codAlmacen_desde & " AND ResumenVentas_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "ResumenVentas_Lineas.Cod_Articulo"

                ' Fills tVentas grouped by article with its department.
                ta.Fill(tVentas, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS DIRECTAS
                '-------------------------------------

                codDpto = "(SELECT Cod_Depto_Venta FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"

                ' The department expression now correlates on the direct sales line's Articulo.
                res = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"

                ' The department again sits in the family column.
                res += codDpto & " AS CodFamilia,"
                res += "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & codDpto & ") AS NomFamilia,"

                res += "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

                from = "AlbaranesVenta_Lineas INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo=Articulos.Codigo"

                ' The ranges are the same as for the other two sources.
                where = "AlbaranesVenta_Lineas.Articulo >= " & articulo_desde & " AND AlbaranesVenta_Lineas.Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesVenta_Lineas.Almacen >= " & codAlmacen_desde & " AND AlbaranesVenta_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesVenta_Lineas.Articulo"

                ' Fills tVentas_Directa grouped by article with its department.
                ta.Fill(tVentas_Directa, res, from, where & vbCrLf & ") GROUP BY (Articulo", order, False, True, "")

                '-----------------------------------------
                'AÑADIMOS LOS ARTICULOS DE LOS TRES GRUPOS
                '-----------------------------------------
                where = "CodFamilia >= " & CodFamilia_desde2 & " AND CodFamilia <= " & CodFamilia_hasta2

                ' Only the second family range applies here, and it tests department codes because
                ' they sit in CodFamilia. The subfamily ranges play no part in this case.
                ' Purchases go in without a lookup, one row per article.
                For Each rCompra In tCompras.Select(where, "Codigo")

                    rBalance = tBalance.NewDTCompraVentaRow

                    rBalance.Codigo = rCompra.Codigo

                    ' A null description becomes empty.
                    If rCompra.IsNombreNull Then
                        rBalance.Nombre = ""
                    Else
                        rBalance.Nombre = rCompra.Nombre
                    End If

                    ' The department code and name are copied from the family columns.
                    rBalance.CodFamilia = rCompra.CodFamilia

                    If rCompra.IsNomFamiliaNull Then
                        rBalance.NomFamilia = ""
                    Else
                        rBalance.NomFamilia = rCompra.NomFamilia
                    End If

                    ' There is no subfamily in this grouping, so the columns get zero and empty.
                    rBalance.CodSubfamilia = 0
                    rBalance.NomSubfamilia = ""

                    ' Purchase figures are copied as summed by the query.
                    rBalance.UdsCompra = rCompra.UdsCompra
                    rBalance.ImpCompra = rCompra.ImpCompra

                    ' Sales start at zero for the two loops below.
                    rBalance.UdsVenta = 0
                    rBalance.ImpVenta = 0

                    tBalance.AddDTCompraVentaRow(rBalance)

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS EL RESUMEN DE VENTAS MENOS PARTICULAR
                '-----------------------------------------------

                For Each rVenta In tVentas.Select(where, "Codigo")

                    ' A bought article gets its summarized sales added, and an unbought one gets a
                    ' new row.
                    rBalance = tBalance.FindByCodigo(rVenta.Codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = rVenta.Codigo
                        If rVenta.IsNombreNull Then
                            rBalance.Nombre = ""
                        Else
                            rBalance.Nombre = rVenta.Nombre
                        End If

                        ' The department comes from the sales row when the article had no
                        ' purchase.
                        rBalance.CodFamilia = rVenta.CodFamilia

                        If rVenta.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta.NomFamilia
                        End If

                        ' This grouping has no subfamily.
                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta.UdsVenta
                        rBalance.ImpVenta = rVenta.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Summarized sales are added onto the existing article row.
                        rBalance.UdsVenta += rVenta.UdsVenta
                        rBalance.ImpVenta += rVenta.ImpVenta
                    End If

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS ALBARANES DE VENTA DIRECTA
                '-----------------------------------------------

                For Each rVenta_Directa In tVentas_Directa.Select(where, "Codigo")

                    ' Direct sales merge by article in the same way.
                    rBalance = tBalance.FindByCodigo(rVenta_Directa.Codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = rVenta_Directa.Codigo
                        If rVenta_Directa.IsNombreNull Then
                            rBalance.Nombre = ""
                        Else
                            rBalance.Nombre = rVenta_Directa.Nombre
                        End If

                        ' The department is taken from the direct sales row.
                        rBalance.CodFamilia = rVenta_Directa.CodFamilia

                        If rVenta_Directa.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta_Directa.NomFamilia
                        End If

                        ' This grouping has no subfamily.
                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta_Directa.UdsVenta
                        rBalance.ImpVenta = rVenta_Directa.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' This adds onto a row created by purchases or summarized sales.
                        rBalance.UdsVenta += rVenta_Directa.UdsVenta
                        rBalance.ImpVenta += rVenta_Directa.ImpVenta
                    End If

                Next

            ' This case gives one row per family and subfamily pair. The queries match case 2, and
            ' the loops fold every article of a pair into a single tBalance row.
            Case 4 ' ARTICULOS POR GRUPOS DE FAMILIAS

                '----------------------------------------
                ' CREAMOS TABLA DE COMPRAS
                '-------------------------------------
                Dim codFam, codSubfam As String

                ' The expressions are correlated on the purchase line's article, as in case 2.
                codFam = "(SELECT CodFamilia FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"
                codSubfam = "(SELECT CodSubfamilia FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"

                res = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                res += codFam & " AS CodFamilia,"
                res += codSubfam & " AS CodSubfamilia,"

                ' The names are looked up as in case 2 and end up describing the whole pair's row.
                res += "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & codFam & ") AS NomFamilia,"
                res += "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & codSubfam & ") AS NomSubfamilia,"

                ' Purchase units and amount use the usual formulas and are still per article at
                ' this point.
                res += "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
                res += "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

                from = "AlbaranesC_Lineas INNER JOIN Articulos ON AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The family and subfamily ranges are applied afterwards in memory.
                where = "AlbaranesC_Lineas.Cod_Articulo >= " & articulo_desde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesC_Lineas.Cod_Almacen >= " & codAlmacen_desde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesC_Lineas.Cod_Articulo"

                ' SQL still groups by article here. The per-pair totals are summed in the loops
                ' below.
                ta.Fill(tCompras, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS RESUMIDAS
                '-------------------------------------

                codFam = "(SELECT CodFamilia FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"
                ' The expressions are rebuilt against the summary lines.
                codSubfam = "(SELECT CodSubfamilia FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"

                res = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                res += codFam & " AS CodFamilia,"
                res += codSubfam & " AS CodSubfamilia,"

                res += "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & codFam & ") AS NomFamilia,"
                res += "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & codSubfam & ") AS NomSubfamilia,"

                ' Summarized sales use plain units.
                res += "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
                res += "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

                from = "ResumenVentas_Lineas INNER JOIN Articulos ON ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The ranges are the same as for purchases.
                where = "ResumenVentas_Lineas.Cod_Articulo >= " & articulo_desde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "ResumenVentas_Lineas.Almacen >= " & codAlmacen_desde & " AND ResumenVentas_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "ResumenVentas_Lineas.Cod_Articulo"

                ' Fills tVentas per article, with the family and subfamily each row will be folded
                ' into.
                ta.Fill(tVentas, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS DIRECTAS
                '-------------------------------------

                codFam = "(SELECT CodFamilia FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"
                ' The expressions are rebuilt against the direct sales lines.
                codSubfam = "(SELECT CodSubfamilia FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"

                res = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"

                res += codFam & " AS CodFamilia,"
                res += codSubfam & " AS CodSubfamilia,"

                res += "(SELECT Descripcion FROM Familias WHERE Familias.Codigo=" & codFam & ") AS NomFamilia,"
                res += "(SELECT Descripcion FROM SubFamilias WHERE SubFamilias.Codigo=" & codSubfam & ") AS NomSubfamilia,"

                ' Direct sales use the Unidades column.
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

                from = "AlbaranesVenta_Lineas INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo=Articulos.Codigo"

                where = "AlbaranesVenta_Lineas.Articulo >= " & articulo_desde & " AND AlbaranesVenta_Lineas.Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesVenta_Lineas.Almacen >= " & codAlmacen_desde & " AND AlbaranesVenta_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesVenta_Lineas.Articulo"

                ' Fills tVentas_Directa per article.
                ta.Fill(tVentas_Directa, res, from, where & vbCrLf & ") GROUP BY (Articulo", order, False, True, "")

                '-----------------------------------------
                'AÑADIMOS LOS ARTICULOS DE LOS TRES GRUPOS
                '-----------------------------------------
                where = "CodFamilia >= " & CodFamilia_desde & " AND CodFamilia <= " & CodFamilia_hasta & " AND "
                where += "CodSubfamilia >= " & CodSubFamilia_desde & " AND CodSubfamilia <= " & CodSubFamilia_hasta

                ' The filter uses the same family and subfamily ranges as case 2. No sort is
                ' given, since rows are summed by key and order does not change the totals.
                For Each rCompra In tCompras.Select(where)

                    ' The pair is packed into one key: family 12 with subfamily 7 gives 12 × 1000
                    ' + 7 = 12007. Keys stay distinct only while subfamily codes are below 1000,
                    ' since family 1 with subfamily 1000 and family 2 with subfamily 0 both give
                    ' 2000. The sales loops use the same formula, so all three sources meet on one
                    ' row.
                    Dim codigo As Decimal = rCompra.CodFamilia * 1000 + rCompra.CodSubfamilia

                    ' Unlike the article-level cases, purchases look up the key too, because
                    ' several articles of one pair arrive as separate purchase rows.
                    rBalance = tBalance.FindByCodigo(codigo)
                    If rBalance Is Nothing Then

                        rBalance = tBalance.NewDTCompraVentaRow

                        ' Codigo holds the packed key here, not an article code.
                        rBalance.Codigo = codigo

                        ' A row here stands for many articles, so it has no article name.
                        rBalance.Nombre = ""

                        ' Family and subfamily names are taken from whichever article first
                        ' creates the row.
                        rBalance.CodFamilia = rCompra.CodFamilia

                        If rCompra.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rCompra.NomFamilia
                        End If

                        rBalance.CodSubfamilia = rCompra.CodSubfamilia

                        If rCompra.IsNomSubfamiliaNull Then
                            rBalance.NomSubfamilia = ""
                        Else
                            rBalance.NomSubfamilia = rCompra.NomSubfamilia
                        End If

                        ' The first article of the pair starts the purchase totals.
                        rBalance.UdsCompra = rCompra.UdsCompra
                        rBalance.ImpCompra = rCompra.ImpCompra

                        ' Sales start at zero for the sales loops.
                        rBalance.UdsVenta = 0
                        rBalance.ImpVenta = 0

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Two articles of the pair with 10 and 4 purchased units leave UdsCompra
                        ' at 14.
                        rBalance.UdsCompra += rCompra.UdsCompra
                        rBalance.ImpCompra += rCompra.ImpCompra
                    End If
                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS EL RESUMEN DE VENTAS MENOS PARTICULAR
                '-----------------------------------------------

                For Each rVenta In tVentas.Select(where)

                    ' The key is packed the same way for the summarized sales rows.
                    Dim codigo As Decimal = rVenta.CodFamilia * 1000 + rVenta.CodSubfamilia

                    ' A pair already created by purchases gets these sales added.
                    rBalance = tBalance.FindByCodigo(codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = codigo

                        ' A pair row has no article name.
                        rBalance.Nombre = ""

                        rBalance.CodFamilia = rVenta.CodFamilia

                        If rVenta.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta.NomFamilia
                        End If

                        rBalance.CodSubfamilia = rVenta.CodSubfamilia

                        If rVenta.IsNomSubfamiliaNull Then
                            rBalance.NomSubfamilia = ""
                        Else
                            rBalance.NomSubfamilia = rVenta.NomSubfamilia
                        End If

                        ' A pair created here had no purchases in the ranges.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta.UdsVenta
                        rBalance.ImpVenta = rVenta.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Every article of the pair adds its summarized sales onto the one row.
                        rBalance.UdsVenta += rVenta.UdsVenta
                        rBalance.ImpVenta += rVenta.ImpVenta
                    End If

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS ALBARANES DE VENTA DIRECTA
                '-----------------------------------------------

                For Each rVenta_Directa In tVentas_Directa.Select(where)

                    ' The key is packed the same way for direct sales.
                    Dim codigo As Decimal = rVenta_Directa.CodFamilia * 1000 + rVenta_Directa.CodSubfamilia

                    ' Finds the pair's row, whichever source created it.
                    rBalance = tBalance.FindByCodigo(codigo)

                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = codigo

                        ' A pair row has no article name.
                        rBalance.Nombre = ""

                        rBalance.CodFamilia = rVenta_Directa.CodFamilia

                        If rVenta_Directa.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta_Directa.NomFamilia
                        End If

                        rBalance.CodSubfamilia = rVenta_Directa.CodSubfamilia

                        If rVenta_Directa.IsNomSubfamiliaNull Then
                            rBalance.NomSubfamilia = ""
                        Else
                            rBalance.NomSubfamilia = rVenta_Directa.NomSubfamilia
                        End If

                        ' A pair first seen in direct sales has no purchases.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta_Directa.UdsVenta
                        rBalance.ImpVenta = rVenta_Directa.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Each article's direct sales add onto the pair's totals.
                        rBalance.UdsVenta += rVenta_Directa.UdsVenta
                        rBalance.ImpVenta += rVenta_Directa.ImpVenta
                    End If

                Next

            ' This case gives one row per sales department. The queries match case 3, and the
            ' loops fold every article of a department into a single row.
            Case 5 'ARTICULOS AGRUPADOS POR DEPARTAMENTO

                '----------------------------------------
                ' CREAMOS TABLA DE COMPRAS
                '-------------------------------------
                Dim codDpto As String

                ' The department of the purchase line's article fills the family column, as in
                ' case 3.
                codDpto = "(SELECT Cod_Depto_Venta FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo)"

                res = "AlbaranesC_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                ' The alias keeps the shared filter and row type working.
                res += codDpto & " AS CodFamilia,"
                res += "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & codDpto & ") AS NomFamilia,"

                ' Purchase units and amount use the usual formulas and are still per article.
                res += "(SELECT SUM((AlbaranesC_Lineas.Uds + AlbaranesC_Lineas.Uds_Regaladas)*AlbaranesC_Lineas.Coeficiente)) AS UdsCompra,"
                res += "(SELECT SUM(AlbaranesC_Lineas.Total)) AS ImpCompra"

                from = "AlbaranesC_Lineas INNER JOIN Articulos ON AlbaranesC_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The department range is applied afterwards in memory.
                where = "AlbaranesC_Lineas.Cod_Articulo >= " & articulo_desde & " AND  AlbaranesC_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesC_Lineas.Cod_Almacen >= " & codAlmacen_desde & " AND AlbaranesC_Lineas.Cod_Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesC_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesC_Lineas.Cod_Articulo"

                ' SQL groups by article, and the loops below sum per department.
                ta.Fill(tCompras, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS RESUMIDAS
                '-------------------------------------

                codDpto = "(SELECT Cod_Depto_Venta FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo)"


                ' The department expression is rebuilt against the summary lines.
                res = "ResumenVentas_Lineas.Cod_Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo) AS Nombre,"

                ' The department again goes into CodFamilia.
                res += codDpto & " AS CodFamilia,"
                res += "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & codDpto & ") AS NomFamilia,"

                res += "(SELECT SUM(ResumenVentas_Lineas.Uds)) AS UdsVenta,"
                res += "(SELECT SUM(ResumenVentas_Lineas.Total)) AS ImpVenta"

                from = "ResumenVentas_Lineas INNER JOIN Articulos ON ResumenVentas_Lineas.Cod_Articulo=Articulos.Codigo"

                ' The ranges are the same as for purchases.
                where = "ResumenVentas_Lineas.Cod_Articulo >= " & articulo_desde & " AND ResumenVentas_Lineas.Cod_Articulo <= " & articulo_hasta & " AND "
                where += "ResumenVentas_Lineas.Almacen >= " & codAlmacen_desde & " AND ResumenVentas_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("ResumenVentas_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "ResumenVentas_Lineas.Cod_Articulo"

                ' Fills tVentas per article with its department.
                ta.Fill(tVentas, res, from, where & vbCrLf & ") GROUP BY (Cod_Articulo", order, False, True, "")

                '----------------------------------------
                ' CREAMOS TABLA DE VENTAS DIRECTAS
                '-------------------------------------

                codDpto = "(SELECT Cod_Depto_Venta FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo)"

                ' The department expression is rebuilt against the direct sales lines.
                res = "AlbaranesVenta_Lineas.Articulo AS Codigo,"
                res += "(SELECT Articulos.Descripcion FROM Articulos WHERE AlbaranesVenta_Lineas.Articulo=Articulos.Codigo) AS Nombre,"

                ' The department again goes into CodFamilia.
                res += codDpto & " AS CodFamilia,"
                res += "(SELECT Descripcion FROM Departamentos WHERE Departamentos.Codigo=" & codDpto & ") AS NomFamilia,"

                res += "(SELECT SUM(AlbaranesVenta_Lineas.Unidades)) AS UdsVenta,"
                res += "(SELECT SUM(AlbaranesVenta_Lineas.Total)) AS ImpVenta"

                from = "AlbaranesVenta_Lineas INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo=Articulos.Codigo"

                ' The ranges are the same as for the other two sources.
                where = "AlbaranesVenta_Lineas.Articulo >= " & articulo_desde & " AND AlbaranesVenta_Lineas.Articulo <= " & articulo_hasta & " AND "
                where += "AlbaranesVenta_Lineas.Almacen >= " & codAlmacen_desde & " AND AlbaranesVenta_Lineas.Almacen <= " & codAlmacen_hasta & " AND "
                where += zSQL.FechaEntre("AlbaranesVenta_Lineas.Fecha", fecha_desde, fecha_hasta)
                where += " AND Articulos.Articulo_Inactivo='False'"

                order = "AlbaranesVenta_Lineas.Articulo"

                ' Fills tVentas_Directa per article with its department.
                ta.Fill(tVentas_Directa, res, from, where & vbCrLf & ") GROUP BY (Articulo", order, False, True, "")

                '-----------------------------------------
                'AÑADIMOS LOS ARTICULOS DE LOS TRES GRUPOS
                '-----------------------------------------
                where = "CodFamilia >= " & CodFamilia_desde2 & " AND CodFamilia <= " & CodFamilia_hasta2

                ' Only the second family range applies, and it tests department codes. No sort is
                ' needed since rows are summed by key.
                For Each rCompra In tCompras.Select(where)

                    ' The department code is the key itself; a single level needs no packing.
                    Dim codigo As Decimal = rCompra.CodFamilia

                    ' Purchases look up the key because many articles share a department.
                    rBalance = tBalance.FindByCodigo(codigo)
                    If rBalance Is Nothing Then

                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = codigo

                        ' A department row has no article name.
                        rBalance.Nombre = ""

                        rBalance.CodFamilia = rCompra.CodFamilia

                        If rCompra.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rCompra.NomFamilia
                        End If

                        ' Departments have no subfamily.
                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        rBalance.UdsCompra = rCompra.UdsCompra
                        rBalance.ImpCompra = rCompra.ImpCompra

                        rBalance.UdsVenta = 0
                        rBalance.ImpVenta = 0

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Two articles of one department with amounts 50 and 30 leave ImpCompra at
                        ' 80.
                        rBalance.UdsCompra += rCompra.UdsCompra
                        rBalance.ImpCompra += rCompra.ImpCompra
                    End If
                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS EL RESUMEN DE VENTAS MENOS PARTICULAR
                '-----------------------------------------------

                For Each rVenta In tVentas.Select(where)

                    ' Summarized sales are keyed by department as well.
                    Dim codigo As Decimal = rVenta.CodFamilia

                    ' A department already created by purchases gets these sales added.
                    rBalance = tBalance.FindByCodigo(codigo)
                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = codigo

                        rBalance.Nombre = ""

                        rBalance.CodFamilia = rVenta.CodFamilia

                        If rVenta.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta.NomFamilia
                        End If

                        ' Departments have no subfamily.
                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        ' A department created here had no purchases in the ranges.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta.UdsVenta
                        rBalance.ImpVenta = rVenta.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Every article of the department adds onto the one row.
                        rBalance.UdsVenta += rVenta.UdsVenta
                        rBalance.ImpVenta += rVenta.ImpVenta
                    End If

                Next

                '----------------------------------------------
                'AÑADIMOS Y SUMAMOS ALBARANES DE VENTA DIRECTA
                '-----------------------------------------------

                For Each rVenta_Directa In tVentas_Directa.Select(where)

                    ' Direct sales are keyed by department as well.
                    Dim codigo As Decimal = rVenta_Directa.CodFamilia

                    ' Finds the department's row, whichever source created it.
                    rBalance = tBalance.FindByCodigo(codigo)

                    If rBalance Is Nothing Then
                        rBalance = tBalance.NewDTCompraVentaRow

                        rBalance.Codigo = codigo

                        rBalance.Nombre = ""

                        rBalance.CodFamilia = rVenta_Directa.CodFamilia

                        If rVenta_Directa.IsNomFamiliaNull Then
                            rBalance.NomFamilia = ""
                        Else
                            rBalance.NomFamilia = rVenta_Directa.NomFamilia
                        End If

                        ' Departments have no subfamily.
                        rBalance.CodSubfamilia = 0
                        rBalance.NomSubfamilia = ""

                        ' A department first seen in direct sales has no purchases.
                        rBalance.UdsCompra = 0
                        rBalance.ImpCompra = 0

                        rBalance.UdsVenta = rVenta_Directa.UdsVenta
                        rBalance.ImpVenta = rVenta_Directa.ImpVenta

                        tBalance.AddDTCompraVentaRow(rBalance)
                    Else
                        ' Each article's direct sales add onto the department's totals.
                        rBalance.UdsVenta += rVenta_Directa.UdsVenta
                        rBalance.ImpVenta += rVenta_Directa.ImpVenta
                    End If

                Next

        End Select
    End Sub

    ''' <summary>
    ''' The gift units of a supplier's promotion on the article: the pacted price of that supplier
    ''' and coefficient index (of line linea, any line when 0) whose dates hold fecha gives
    ''' Uds_Regaladas for every Intervalo_Uds_Regaladas units ordered. For example, 2 free every 10
    ''' gives 4 for 25 units. Without such a promotion udsRegaladas is left as it is.
    ''' </summary>
    Public Shared Sub DevolverUds_Regaladas_Promocion(ByVal linea As Decimal, ByVal proveedor As Decimal, ByVal fecha As Date, ByVal articulo As Decimal, ByVal indiceCoeficiente As Integer,
                                                      ByVal uds As Decimal, ByRef udsRegaladas As Decimal)
        ' This is a plain DataTable, so the two columns are read by name and converted with CDec
        ' below.
        Dim pactados As New DataTable("Articulos_PreciosPactados")
        Dim adaptador As New CapaUtil.zTableAdapter
        ' Values are passed as SQL parameters, and @Linea = 0 lets any line match. fecha.Date
        ' drops the time, so the comparisons run on the bare day. The Intervalo_Uds_Regaladas > 0
        ' condition keeps zero and null intervals out of the division below. Rows come back
        ' ordered by Linea, and only the first row is read.
        adaptador.FillConParametros(pactados, "Uds_Regaladas, Intervalo_Uds_Regaladas", "Articulos_PreciosPactados",
                                    "Codigo = @Articulo AND Codigo_Proveedor = @Proveedor AND Numero = @Indice AND (Linea = @Linea OR @Linea = 0) AND Fecha_Inicial <= @Fecha AND Fecha_Final >= @Fecha AND Intervalo_Uds_Regaladas > 0",
                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", articulo), New SqlClient.SqlParameter("@Proveedor", proveedor),
                                    New SqlClient.SqlParameter("@Indice", indiceCoeficiente), New SqlClient.SqlParameter("@Linea", linea), New SqlClient.SqlParameter("@Fecha", fecha.Date)}, "Linea", True, True, "")
        ' When there is no matching promotion, or one without a gift count, the method returns
        ' before touching udsRegaladas, so the caller's value stands.
        If pactados.Rows.Count = 0 OrElse IsDBNull(pactados.Rows(0)("Uds_Regaladas")) Then Exit Sub
        ' Decimal.Truncate counts only complete intervals. 3 free every 12 with 30 units gives
        ' Truncate(2.5) = 2 blocks, so 6 gift units. With 11 units there is no complete block, so
        ' an existing promotion sets udsRegaladas to 0.
        udsRegaladas = Decimal.Truncate(uds / CDec(pactados.Rows(0)("Intervalo_Uds_Regaladas"))) * CDec(pactados.Rows(0)("Uds_Regaladas"))
    End Sub

    ''' <summary>
    ''' Whether a delivery-note line of the article is broken down into its recipe: an article that
    ''' is not inventoriable and has recipe lines. Returns "" or the text of an unknown article.
    ''' </summary>
    Public Shared Function ComprobarDesglose(ByVal articulo As Decimal, ByRef desglosado As Boolean) As String
        Dim art As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        ' desglosado is cleared first so it is False whenever the article cannot be read.
        desglosado = False
        ' The message text comes from the translation lookup and is returned with desglosado left
        ' False.
        If Not art.Leer(articulo) Then Return Traducs.Traducs.Traduc(4360)
        ' AndAlso stops at the first false test, so TieneEscandallo and Lin(1) are consulted only
        ' for articles that are not inventoriable. Both the recipe check and at least one row in
        ' Lin(1) are required.
        desglosado = Not art.Article.Es_Inventariable AndAlso art.TieneEscandallo() AndAlso art.Lin(1).Rows.Count > 0
        Return ""
    End Function

    ''' <summary>
    ''' The due dates of an amount: numVtos installments, the first diasPrimerVto days after the base
    ''' date and each next one diasEntreVtos later, the amount shared out with numDecimales decimals
    ''' and the rounding left on the last one. With payment days (tipoVto "U": the one set, "D":
    ''' both) each date moves to the next of those days of the month. Nothing without installments.
    ''' </summary>
    Public Shared Function CalcularVencimientos(ByVal importe As Decimal, ByVal fechaBase As Date, ByVal numVtos As Decimal, ByVal diasPrimerVto As Decimal, ByVal diasEntreVtos As Decimal,
                                                ByVal tipoVto As String, ByVal numDecimales As Integer, ByVal diaPago1 As Decimal, ByVal diaPago2 As Decimal) As DueInstallment()
        ' Any count below 1, fractions such as 0.5 included, returns Nothing rather than an empty
        ' array, so callers must test for Nothing.
        If numVtos < 1 Then Return Nothing
        ' CInt rounds numVtos to a whole count to size the array, whose upper bound is that count
        ' minus one.
        Dim vencimientos(CInt(numVtos) - 1) As DueInstallment
        ' Math.Round on a Decimal rounds halves to even by default. 100 over 3 installments with 2
        ' decimals gives 33.33 each.
        Dim parte As Decimal = Math.Round(importe / numVtos, numDecimales)
        ' The first raw date is diasPrimerVto days after fechaBase, before any payment-day shift.
        Dim fecha As Date = fechaBase.AddDays(CDbl(diasPrimerVto))
        For i As Integer = 0 To vencimientos.Length - 1
            vencimientos(i) = New DueInstallment
            ' The last installment absorbs the rounding. For 100 over 3, the first two are 33.33
            ' and the last is 100 − 33.33 × 2 = 33.34, so the installments add up to importe.
            vencimientos(i).Importe = If(i = vencimientos.Length - 1, importe - parte * i, parte)
            Select Case tipoVto
                Case "U"
                    ' diaPago1 wins when it is positive, otherwise diaPago2 is used. If both are
                    ' zero, the day passed is 0, which SiguienteDiaPago turns into the last day of
                    ' the raw date's month.
                    vencimientos(i).Vencimiento = SiguienteDiaPago(fecha, If(diaPago1 > 0, diaPago1, diaPago2))
                Case "D"
                    Dim fecha1 As Date = SiguienteDiaPago(fecha, diaPago1)
                    Dim fecha2 As Date = SiguienteDiaPago(fecha, diaPago2)
                    ' Each payment day yields its own next date and the earlier one is kept. A raw
                    ' date on the 12th with days 10 and 25 gives the 25th of that month, not the
                    ' 10th of the next.
                    vencimientos(i).Vencimiento = If(fecha1 < fecha2, fecha1, fecha2)
                Case Else
                    ' Any other tipoVto value keeps the raw date unchanged.
                    vencimientos(i).Vencimiento = fecha
            End Select
            ' The raw date advances from itself, not from the shifted date, so payment-day moves
            ' never accumulate. With 30 days between installments, each raw date is 30 days after
            ' the previous raw date.
            fecha = fecha.AddDays(CDbl(diasEntreVtos))
        Next
        Return vencimientos
    End Function

    ''' <summary>
    ''' The first date on or after fecha that falls on day diaPago of its month (the month's last
    ''' day when it is shorter).
    ''' </summary>
    Private Shared Function SiguienteDiaPago(ByVal fecha As Date, ByVal diaPago As Decimal) As Date
        ' Working from the first of fecha's month lets AddDays land on any day of it.
        Dim mes As New Date(fecha.Year, fecha.Month, 1)
        ' The day is capped at the month's length and applied as an offset from the first, so day
        ' 31 in a 30-day month gives the 30th. Day 0 gives an offset of −1, the last day of the
        ' previous month, which falls before fecha and so moves on below.
        Dim candidata As Date = mes.AddDays(Math.Min(CInt(diaPago), Date.DaysInMonth(mes.Year, mes.Month)) - 1)
        ' The comparison uses fecha.Date, so a payment day equal to fecha's own day counts even
        ' when fecha carries a time. The result never has a time part.
        If candidata < fecha.Date Then
            mes = mes.AddMonths(1)
            ' The cap is recomputed for the following month. A date on the 20th with day 15 gives
            ' the 15th of the next month. Day 0 gives the first of the next month minus one day,
            ' the last day of fecha's month. For any day from 0 up, one step is enough.
            candidata = mes.AddDays(Math.Min(CInt(diaPago), Date.DaysInMonth(mes.Year, mes.Month)) - 1)
        End If
        Return candidata
    End Function

End Class
