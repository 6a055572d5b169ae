' Builds two stock reports into typed DsStock tables. One is a valuation per warehouse and
' article; the other breaks down one warehouse's stock movements in units and amounts. Each method
' writes its SELECT, FROM, WHERE, GROUP BY and ORDER BY text as separate strings over every
' pairing of Articulos and Almacenes, with one correlated subquery per movement source, and passes
' them to CapaUtil.zTableAdapter.Fill. It then walks the loaded rows in memory, turning null sums
' into zero and deriving stock, prices and amounts. The date range limits only the movement
' subqueries; initial stock lines are summed with no date condition. The two methods share no
' state, and each call builds its own adapter and totals.
Imports CapaDatos_Stocks

Partial Public Class StockSummaryBuilder

    ''' <summary>
    ''' Fills tabla with one row per warehouse and inventoriable article that has any movement, sets
    ''' SA to the computed stock, and sets Precio and Valoracion according to tipoPrecio. It can
    ''' then add purchase VAT and surcharge according to tipoValoracion, and finally marks rows
    ''' deleted for zero stock (when omitirSinStock is set) or for inactive articles. Every
    ''' Desde/Hasta pair is an inclusive range. With the default tipoValoracion of 1 the valuation
    ''' keeps no tax.
    ''' </summary>
    Public Shared Sub FillInventoryValuation(ByRef tabla As DsStock.DTInventarioDataTable, ByVal almacenDesde As Decimal, ByVal almacenHasta As Decimal, ByVal familiaDesde As Decimal, ByVal familiaHasta As Decimal, ByVal subfamiliaDesde As Decimal, ByVal subfamiliaHasta As Decimal, ByVal articuloDesde As Decimal, ByVal articuloHasta As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal tipoPrecio As Integer, ByVal omitirSinStock As Boolean, Optional ByVal excluirNumSerie As Boolean = False, Optional ByVal excluirTyC As Boolean = False, Optional ByVal tipoValoracion As Integer = 1, Optional ByVal excluirTrazabilidad As Boolean = False, Optional ByVal usarPMCSiPrecioCero As Boolean = False)

        Dim adaptador As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter
        ' The clauses stay apart because Fill takes them as separate arguments; appended pieces
        ' must keep valid SQL between them, such as the trailing comma after each SELECT item
        ' before the price columns.
        Dim sqlSelect As String = "", sqlFrom As String = "", sqlWhere As String = "", sqlOrderBy As String = "", sqlGroupBy As String = ""
        ' Per-row working values are reassigned on each loop pass. precioMedio and precioUltimo
        ' are set in every branch that reads them, so no value leaks from the previous row.
        Dim valoracion, precioMedio, precioUltimo, udsIniciales, udsCompradas, udsRegEntrada, udsRegSalida, udsTraspEntrada, udsTraspSalida, udsFabEntrada, udsFabSalida, udsVentas, udsAlbaranes, stockCalculado As Decimal
        Dim fila As DsStock.DTInventarioRow
        Dim importeInicial, importeCompras, codIva, valorConIva, porcentaje, pctIva, pctRecargo As Decimal
        ' These readers are created once and reused for each row. Their Leer calls reload them per
        ' article, tax code or supplier, and the Boolean result decides whether a tax step
        ' applies.
        Dim articulo As ArticuloMantenimiento = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False) 'Articulo Default
        Dim tipoIva As TaxCalculator = New TaxCalculator 'IVA Default
        Dim proveedor As SupplierReader = New SupplierReader 'Proveedor Default

        valoracion = 0 : precioMedio = 0 : precioUltimo = 0

        '*** SELECT *********************
        sqlSelect += "Almacenes.Codigo As CodAlmacen," & vbNewLine
        sqlSelect += "Almacenes.Descripcion AS NomAlmacen," & vbNewLine
        sqlSelect += "Articulos.CodFamilia AS CodFamilia," & vbNewLine
        ' Names come from scalar subqueries rather than joins, so an article whose family code has
        ' no Familias row still appears, with a null NomFamilia.
        sqlSelect += "(SELECT Descripcion FROM Familias WHERE Articulos.CodFamilia = Familias.Codigo) AS NomFamilia," & vbNewLine
        sqlSelect += "Articulos.CodSubfamilia AS CodSubfamilia," & vbNewLine
        sqlSelect += "(SELECT Descripcion FROM SubFamilias WHERE Articulos.CodSubfamilia = SubFamilias.Codigo) AS NomSubfamilia," & vbNewLine
        sqlSelect += "Articulos.Codigo As CodArticulo," & vbNewLine
        sqlSelect += "Articulos.Descripcion AS NomArticulo," & vbNewLine

        '**** Unidades Iniciales
        sqlSelect += "(SELECT SUM(Uds) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS UI," & vbNewLine

        '**** Unidades Compradas
        sqlSelect += "(SELECT SUM((Uds + Uds_Regaladas) * Coeficiente) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UC," & vbNewLine

        '**** Uidades Regularizadas
        sqlSelect += "(SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds >= 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS URI," & vbNewLine
        ' Regularizations are split by sign: URI sums the non-negative lines and URO the negative
        ' ones. URO is therefore zero or negative, and the stock formula adds it rather than
        ' subtracting it.
        sqlSelect += "(SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds < 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS URO," & vbNewLine

        '**** Fabricaciones
        sqlSelect += "(SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds >= 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UFI," & vbNewLine
        ' Manufacturing lines are split the same way: UFO holds only negative units and is added
        ' in the stock formula.
        sqlSelect += "(SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds < 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UFO," & vbNewLine

        '**** Unidades Traspasadas
        sqlSelect += "(SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Entrada = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UTI," & vbNewLine
        ' A transfer line counts as an entry (UTI) for its Alma_Entrada warehouse and as an exit
        ' (UTO) for its Alma_Salida warehouse. When both warehouses are in range, the same line
        ' feeds both rows.
        sqlSelect += "(SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Salida = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UTO," & vbNewLine

        '**** Reduce Stock Real Por Ventas "UV"
        sqlSelect += "(SELECT SUM(Uds) FROM Ventas_Movimientos_Stock WHERE (Articulo = Articulos.Codigo AND Ventas_Movimientos_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UV," & vbNewLine

        '**** Reduce Stock Real Por Albaranes de Venta
        sqlSelect += "(SELECT SUM(Unidades) FROM AlbaranesVenta_SubLineas_Stock WHERE (Articulo = Articulos.Codigo AND AlbaranesVenta_SubLineas_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UG," & vbNewLine

        '**** Envases
        sqlSelect += "Articulos.Tipo_Envase_Unidad AS EnvaseUd," & vbNewLine

        '*** PreciosArtículo ***********
        Select Case tipoPrecio
            ' Each tipoPrecio adds its own price columns, and the loop reads only the columns its
            ' mode selected. A new mode needs matching branches here, in the GROUP BY and in the
            ' loop.
            Case 1      'Precio con PMC
                sqlSelect += "Articulos.PMC AS Precio"
            Case 2      'Precio Compra con PMC
                ' Mode 2 also brings PMC as PMCAux, so usarPMCSiPrecioCero can replace a zero UPC.
                sqlSelect += "Articulos.UPC AS Precio, Articulos.PMC as PMCAux"
            Case 3      'Calculos Entradas
                ' Mode 3 brings the amount of initial stock and of purchases in range; the loop
                ' divides their sum by initial plus purchased units.
                sqlSelect += "(SELECT SUM(Precio_Total) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS ImportePMC," & vbNewLine
                sqlSelect += "(SELECT SUM(Total) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS ImportePMC2"
            Case 4      'Calculos Entradas FNP
                sqlSelect += "(SELECT SUM(Precio_Total) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS ImportePMC," & vbNewLine
                sqlSelect += "(SELECT SUM(Total) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS ImportePMC2," & vbNewLine
                ' ImporteUPC is the unit cost of the newest purchase line in range, picked by
                ' Fecha, then Codigo, then Linea, all descending. A line whose Uds times
                ' Coeficiente is zero yields 0 instead of a division error. Example: Total 50, Uds
                ' 10 and Coeficiente 2 give 2.5. Gift units are not in this divisor, though they
                ' are in UC.
                sqlSelect += "(SELECT TOP(1) (CASE (Uds * Coeficiente) WHEN 0 THEN 0 ELSE Total / (Uds * Coeficiente) END) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & ") ORDER BY Fecha DESC, Codigo DESC, Linea DESC) AS ImporteUPC"
            Case 5      'Precio Ultima Venta PMC
                ' Modes 5 and 6 take the first Articulos_Stock row for the article and warehouse
                ' in Linea order.
                sqlSelect += "(SELECT TOP(1) PMC FROM Articulos_Stock WHERE (Codigo = Articulos.Codigo AND Codigo_Almacen = Almacenes.Codigo) ORDER BY Linea) AS Precio"
            Case 6      'Precio Ultima Venta UPC
                ' Mode 6 also brings PMCAux, as mode 2 does, so the zero-price substitution below
                ' can apply.
                sqlSelect += "(SELECT TOP(1) UPC FROM Articulos_Stock WHERE (Codigo = Articulos.Codigo AND Codigo_Almacen = Almacenes.Codigo) ORDER BY Linea) AS Precio, "
                sqlSelect += "(SELECT TOP(1) PMC FROM Articulos_Stock WHERE (Codigo = Articulos.Codigo AND Codigo_Almacen = Almacenes.Codigo) ORDER BY Linea) AS PMCAux"
        End Select

        '*** FROM ************************************
        sqlFrom += "Articulos," & vbNewLine
        ' There is no join condition, so every article is paired with every warehouse; the WHERE
        ' clause then drops pairs without movements.
        sqlFrom += "Almacenes"

        '*** WHERE ***************************************
        'Filtro Almacen
        sqlWhere += "Almacenes.Codigo >= " & almacenDesde & " AND Almacenes.Codigo <= " & almacenHasta & " AND " & vbNewLine
        'Filtro Artículos
        sqlWhere += "Articulos.Codigo >= " & articuloDesde & " AND Articulos.Codigo <= " & articuloHasta & " AND " & vbNewLine
        'Filtro Familias
        sqlWhere += "Articulos.CodFamilia >= " & familiaDesde & " AND Articulos.CodFamilia <= " & familiaHasta & " AND " & vbNewLine
        'Filtro SubFamilias
        sqlWhere += "Articulos.CodSubfamilia >=" & subfamiliaDesde & " AND Articulos.CodSubfamilia <= " & subfamiliaHasta & " AND " & vbNewLine
        '**Filtro de Artículos Inventariables Sólo
        sqlWhere += "Articulos.Es_Inventariable='True' AND" & vbNewLine
        ' Each optional exclusion ends in AND, so the blank-row group appended next always closes
        ' the chain.
        If excluirNumSerie = True Then
            sqlWhere += "Articulos.Articulo_Con_Num_Serie='False' AND " & vbNewLine
        End If
        If excluirTyC = True Then
            sqlWhere += "Articulos.Articulo_TyC='False' AND " & vbNewLine
        End If
        If excluirTrazabilidad = True Then
            sqlWhere += "Articulos.Articulo_Trazabilidad='False' AND " & vbNewLine
        End If
        'No mostrar filas en blanco
        sqlWhere += "(" & vbNewLine
        ' The parenthesised OR group repeats each movement subquery from the SELECT with the same
        ' filters. A pair is kept when any source has at least one line, because SUM over no rows
        ' is NULL; a source whose lines sum to zero still keeps the row. Keep these conditions
        ' matched to the SELECT subqueries, or rows may show only null sums or vanish despite
        ' having movements.
        sqlWhere += "NOT (SELECT SUM(Uds) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM((Uds + Uds_Regaladas) * Coeficiente) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds >= 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds < 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds >= 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds < 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Entrada = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Salida = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Ventas_Movimientos_Stock WHERE (Articulo = Articulos.Codigo AND Ventas_Movimientos_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        ' The last condition has no trailing OR because it closes the group.
        sqlWhere += "NOT (SELECT SUM(Unidades) FROM AlbaranesVenta_SubLineas_Stock WHERE (Articulo = Articulos.Codigo AND AlbaranesVenta_SubLineas_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL " & vbNewLine
        sqlWhere += ")" & vbNewLine

        '*** GROUP BY **********************************
        sqlGroupBy += "Almacenes.Codigo,Almacenes.Descripcion," & "Articulos.Codigo, Articulos.Descripcion,Articulos.CodFamilia,Articulos.CodSubfamilia,Articulos.Tipo_Envase_Unidad"
        ' Only modes 1 and 2 select plain Articulos price columns, so only they add those columns
        ' to GROUP BY; the other modes take their prices from subqueries.
        Select Case tipoPrecio
            Case Is = 1         'Precio PMC
                sqlGroupBy += ",Articulos.PMC"
            Case Is = 2         'Precio Compra UPC
                sqlGroupBy += ",Articulos.UPC, Articulos.PMC"
        End Select

        '*** ORDER BY *********************************
        sqlOrderBy += "Almacenes.Codigo, Articulos.Codigo"

        ' Fill runs the assembled query into tabla; everything after this works on the loaded
        ' rows, not on the database.
        adaptador.Fill(tabla, sqlSelect, sqlFrom, sqlWhere, sqlOrderBy, False, True, sqlGroupBy)

        ' This runs before the main loop, so the valuation there already uses the substituted
        ' price. Only modes 2 and 6 select PMCAux, so the check is limited to them. Example: UPC 0
        ' and PMC 4.20 give Precio 4.20.
        If usarPMCSiPrecioCero = True Then
            If tipoPrecio = 2 OrElse tipoPrecio = 6 Then
                For Each fila In tabla.Select         'Todas las Filas
                    If fila.Precio = 0 Then
                        fila.Precio = fila.PMCAux
                    End If
                Next
            End If
        End If

        ' tabla.Select returns an array of rows, so marking rows deleted at the end of each pass
        ' does not disturb the iteration.
        For Each fila In tabla.Select         'Todas las Filas
            'Cálculo del SA (stock calculado)
            If Not (fila.IsUINull) Then
                ' Each null check turns a source with no lines into 0, so a missing movement type
                ' never makes the stock total null.
                udsIniciales = fila.UI
            Else
                udsIniciales = 0
            End If

            If Not (fila.IsUCNull) Then
                udsCompradas = fila.UC
            Else
                udsCompradas = 0
            End If

            If Not (fila.IsURINull) Then
                udsRegEntrada = fila.URI
            Else
                udsRegEntrada = 0
            End If

            If Not (fila.IsURONull) Then
                udsRegSalida = fila.URO
            Else
                udsRegSalida = 0
            End If

            If Not (fila.IsUFINull) Then
                udsFabEntrada = fila.UFI
            Else
                udsFabEntrada = 0
            End If

            If Not (fila.IsUFONull) Then
                udsFabSalida = fila.UFO
            Else
                udsFabSalida = 0
            End If

            If Not (fila.IsUTINull) Then
                udsTraspEntrada = fila.UTI
            Else
                udsTraspEntrada = 0
            End If

            If Not (fila.IsUTONull) Then
                udsTraspSalida = fila.UTO
            Else
                udsTraspSalida = 0
            End If

            If Not (fila.IsUVNull) Then
                udsVentas = fila.UV
            Else
                udsVentas = 0
            End If

            If Not (fila.IsUGNull) Then
                udsAlbaranes = fila.UG
            Else
                udsAlbaranes = 0
            End If

            ' Entries are added and exits subtracted, except URO and UFO, which are already
            ' negative and are added. Example: UI 10, UC 5, URI 2, URO -1, UTI 3, UTO 4, UFI 0,
            ' UFO 0, UV 6 and UG 1 give 10+5+2+3+0-1-4+0-6-1 = 8.
            stockCalculado = udsIniciales + udsCompradas + udsRegEntrada + udsTraspEntrada + udsFabEntrada + udsRegSalida - udsTraspSalida + udsFabSalida - udsVentas - udsAlbaranes
            ' SA holds this computed stock, and the same value is tested for zero at the end of
            ' the pass.
            fila.SA = stockCalculado

            '*** PRECIO ARTICULO ***********************************
            Select Case tipoPrecio
                ' Modes 1, 2, 5 and 6 value the stock at the loaded price. Example: SA 8 and
                ' Precio 4.20 give Valoracion 33.60.
                Case 1, 2, 5, 6
                    'Recalcular Precio Ultimo PMC, UPC
                    '**La multiplicación puede dar error por desbordamiento **
                    valoracion = stockCalculado * fila.Precio
                    fila.Valoracion = valoracion

                ' Mode 3 computes a weighted average cost of initial stock plus purchases in range
                ' and writes it back to Precio. Example: ImportePMC 100, ImportePMC2 60, UI 10 and
                ' UC 6 give 160/16 = 10, so SA 8 is valued at 80. When UI plus UC is zero the
                ' price is 0, which avoids dividing by zero.
                Case 3
                    'Recalcular Precio Medio Compra con PMC
                    If udsIniciales + udsCompradas <> 0 Then
                        If Not (fila.IsImportePMCNull) Then
                            importeInicial = fila.ImportePMC
                        Else : importeInicial = 0 : End If
                        If Not (fila.IsImportePMC2Null) Then
                            importeCompras = fila.ImportePMC2
                        Else : importeCompras = 0 : End If

                        ' UC includes gift units, so they spread the purchase amount over more
                        ' units and lower this average.
                        precioMedio = (importeInicial + importeCompras) / (udsIniciales + udsCompradas)

                    Else : precioMedio = 0 : End If

                    valoracion = stockCalculado * precioMedio
                    fila.Valoracion = valoracion
                    fila.Precio = precioMedio

                ' Mode 4 computes the same average but values the stock at the newest purchase
                ' unit cost, falling back to the average only when no purchase line in range
                ' exists. Example: average 10 and ImporteUPC 12 with SA 8 give Precio 12 and
                ' Valoracion 96.
                Case 4
                    'FNP
                    If udsIniciales + udsCompradas <> 0 Then
                        If Not (fila.IsImportePMCNull) Then
                            importeInicial = fila.ImportePMC
                        Else : importeInicial = 0 : End If
                        If Not (fila.IsImportePMC2Null) Then
                            importeCompras = fila.ImportePMC2
                        Else : importeCompras = 0 : End If

                        precioMedio = (importeInicial + importeCompras) / (udsIniciales + udsCompradas)

                    Else : precioMedio = 0 : End If
                    ' ImporteUPC is 0, not null, when the newest line has zero units, so that case
                    ' values the stock at 0 rather than at the average.
                    If Not (fila.IsImporteUPCNull) Then
                        precioUltimo = fila.ImporteUPC
                    Else : precioUltimo = precioMedio : End If

                    'Recalcular Precio Medio Compra con UPC
                    valoracion = stockCalculado * precioUltimo
                    fila.Valoracion = valoracion
                    fila.Precio = precioUltimo

            End Select

            ' The tax steps apply on top of the Valoracion from the price step, using the
            ' article's purchase VAT code. In modes 2 and 3, if the article or its VAT code cannot
            ' be read, Valoracion stays as it was. Example for mode 2: Valoracion 80 with Iva 21
            ' gives 80 × 1.21 = 96.8 before FPrecio.
            Select Case tipoValoracion
                Case 2      'Valorar A precios marcados en Factura + IVA
                    If articulo.Leer(fila.CodArticulo) Then
                        codIva = articulo.Article.Cod_IVA_Compra
                        If tipoIva.Leer(codIva) Then
                            valorConIva = fila.Valoracion * (1 + (tipoIva.Cabecera.Iva / 100))
                            fila.Valoracion = CapaUtil.zDecimales.FPrecio(valorConIva)
                        End If
                    End If

                Case 3      'Valorar A precios marcados en factura + IVA + Recargo
                    If articulo.Leer(fila.CodArticulo) Then
                        codIva = articulo.Article.Cod_IVA_Compra
                        If tipoIva.Leer(codIva) Then
                            ' Mode 3 adds the VAT and surcharge percentages before applying them.
                            ' Example: Iva 21 and Recargo 5.2 on 100 give 126.2.
                            valorConIva = fila.Valoracion * (1 + ((tipoIva.Cabecera.Iva + tipoIva.Cabecera.Recargo) / 100))
                            fila.Valoracion = CapaUtil.zDecimales.FPrecio(valorConIva)
                        End If
                    End If

                ' Mode 4 adds the surcharge only when the article's default supplier code is
                ' positive, the supplier is read and it has Recargo_Equivalencia set; otherwise
                ' only VAT applies. Unlike modes 2 and 3, an unreadable VAT code leaves both rates
                ' at 0, so the value is multiplied by 1 and still passed through FPrecio.
                Case 4      'Valorar A precios marcados en factura + IVA + Recargo Prov. Defecto
                    If articulo.Leer(fila.CodArticulo) Then
                        ' These are reset per row, so rates from a previous article never carry
                        ' into this one when the VAT read fails.
                        pctIva = 0
                        pctRecargo = 0
                        codIva = articulo.Article.Cod_IVA_Compra
                        If tipoIva.Leer(codIva) Then
                            pctIva = tipoIva.Cabecera.Iva
                            pctRecargo = tipoIva.Cabecera.Recargo
                        End If
                        porcentaje = pctIva
                        If articulo.Article.Proveedor_Por_Defecto > 0 Then
                            If proveedor.Leer(articulo.Article.Proveedor_Por_Defecto) Then
                                If proveedor.Cabecera.Recargo_Equivalencia Then
                                    porcentaje = porcentaje + pctRecargo
                                End If
                            End If
                        End If
                        valorConIva = fila.Valoracion * (1 + ((porcentaje) / 100))
                        fila.Valoracion = CapaUtil.zDecimales.FPrecio(valorConIva)
                    End If
                ' Mode 1 keeps the untaxed valuation; any other unlisted value also leaves it
                ' unchanged.
                Case 1
            End Select

            ' borrada prevents a second Delete on a row already removed for zero stock. This query
            ' does not filter inactive articles in SQL, so they are removed here with one
            ' IsInactive lookup per row. The zero test uses the computed stock, so a row with
            ' stock but no value is kept.
            Dim borrada As Boolean = False
            If stockCalculado = 0 And omitirSinStock = True Then 'omisión de filas sin artículos
                fila.Delete()
                borrada = True
            End If
            If borrada = False AndAlso ArticuloMantenimiento.IsInactive(fila.CodArticulo) = True Then
                fila.Delete()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills tabla with one row per inventoriable, active article of a single warehouse that has
    ''' movements, and turns each movement total into an amount at one price per row. That price is
    ''' PMC when tipoPrecio is 1 and UPC for any other value. Unlike the valuation, it has no
    ''' manufacturing sources and no subfamily filter, and it excludes inactive articles in SQL.
    ''' incluirIniciales decides whether initial stock counts in UTotal.
    ''' </summary>
    Public Shared Sub FillStockMovements(ByRef tabla As DsStock.DTInventarioRaroDataTable, ByVal almacen As Decimal, ByVal familiaDesde As Decimal, ByVal familiaHasta As Decimal, ByVal articuloDesde As Decimal, ByVal articuloHasta As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal incluirIniciales As Boolean, tipoPrecio As Integer)

        Dim adaptador As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter
        Dim sqlSelect As String = "", sqlFrom As String = "", sqlWhere As String = "", sqlOrderBy As String = "", sqlGroupBy As String = ""
        ' udsRegularizadas, udsTraspasadas and udsVendidas are the nets written to UR, UT and UV.
        Dim udsIniciales, udsCompradas, udsRegEntrada, udsRegSalida, udsRegularizadas, udsTraspasadas, udsTraspEntrada, udsTraspSalida, udsVendidas, udsVentas, udsAlbaranes, udsTotal As Decimal
        Dim impIniciales, impCompradas, impRegEntrada, impRegSalida, impTraspEntrada, impTraspSalida, impVendidas, impVentas, impAlbaranes As Decimal
        Dim fila As DsStock.DTInventarioRaroRow
        Dim precio As Decimal

        '*** SELECT *********************
        sqlSelect += "Almacenes.Codigo As Almacen," & vbNewLine
        sqlSelect += "Articulos.CodFamilia AS Familia," & vbNewLine
        sqlSelect += "Articulos.CodSubfamilia AS Subfamilia," & vbNewLine
        sqlSelect += "Articulos.Codigo As Articulo," & vbNewLine
        sqlSelect += "Articulos.Descripcion AS Descripcion," & vbNewLine

        '**** Unidades Iniciales
        sqlSelect += "(SELECT SUM(Uds) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS UI," & vbNewLine

        '**** Unidades Compradas
        sqlSelect += "(SELECT SUM((Uds + Uds_Regaladas) * Coeficiente) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UC," & vbNewLine

        '**** Uidades Regularizadas
        sqlSelect += "(SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds >= 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS URI," & vbNewLine
        sqlSelect += "(SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds < 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS URO," & vbNewLine

        '**** Unidades Traspasadas
        sqlSelect += "(SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Entrada = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UTI," & vbNewLine
        ' As in the valuation, one transfer line is an entry for Alma_Entrada and an exit for
        ' Alma_Salida.
        sqlSelect += "(SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Salida = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UTO," & vbNewLine

        '**** Reduce Stock Real Por Ventas "UV"
        sqlSelect += "(SELECT SUM(Uds) FROM Ventas_Movimientos_Stock WHERE (Articulo = Articulos.Codigo AND Ventas_Movimientos_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UVenta," & vbNewLine

        '**** Reduce Stock Real Por Albaranes de Venta
        sqlSelect += "(SELECT SUM(Unidades) FROM AlbaranesVenta_SubLineas_Stock WHERE (Articulo = Articulos.Codigo AND AlbaranesVenta_SubLineas_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) AS UAlbaV," & vbNewLine


        '*** PreciosArtículo ***********
        sqlSelect += "Articulos.PMC AS PMC, Articulos.UPC AS UPC"

        '*** FROM ************************************
        sqlFrom += "Articulos," & vbNewLine
        sqlFrom += "Almacenes"

        '*** WHERE ***************************************
        'Filtro Almacen
        sqlWhere += "Almacenes.Codigo = " & almacen & " AND " & vbNewLine
        'Filtro Artículos
        sqlWhere += "Articulos.Codigo >= " & articuloDesde & " AND Articulos.Codigo <= " & articuloHasta & " AND " & vbNewLine
        'Filtro Familias
        sqlWhere += "Articulos.CodFamilia >= " & familiaDesde & " AND Articulos.CodFamilia <= " & familiaHasta & " AND " & vbNewLine
        'Sólo Artículos Inventariables y activos
        sqlWhere += "Articulos.Es_Inventariable='True' AND" & vbNewLine
        ' Inactive articles are excluded in the query here, so the loop needs no per-row activity
        ' check.
        sqlWhere += "Articulos.Articulo_Inactivo='False' AND" & vbNewLine
        'No mostrar filas en blanco
        sqlWhere += "(" & vbNewLine
        ' This is the same blank-row group as in the valuation query, minus the manufacturing
        ' sources; keep it matched to the SELECT subqueries.
        sqlWhere += "NOT (SELECT SUM(Uds) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM((Uds + Uds_Regaladas) * Coeficiente) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds >= 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds < 0 AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Entrada = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Salida = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Uds) FROM Ventas_Movimientos_Stock WHERE (Articulo = Articulos.Codigo AND Ventas_Movimientos_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL OR" & vbNewLine
        sqlWhere += "NOT (SELECT SUM(Unidades) FROM AlbaranesVenta_SubLineas_Stock WHERE (Articulo = Articulos.Codigo AND AlbaranesVenta_SubLineas_Stock.Almacen = Almacenes.Codigo AND " & CapaUtil.zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " )) IS NULL " & vbNewLine
        sqlWhere += ")" & vbNewLine

        '*** GROUP BY *************************************
        sqlGroupBy += "Almacenes.Codigo,Almacenes.Descripcion," & "Articulos.Codigo, Articulos.Descripcion,Articulos.CodFamilia,Articulos.CodSubfamilia"
        ' PMC and UPC are plain columns in the SELECT, so both must appear in GROUP BY.
        sqlGroupBy += ",Articulos.PMC, Articulos.UPC"

        '*** ORDER BY *************************************
        sqlOrderBy += "Almacenes.Codigo, Articulos.Codigo"

        adaptador.Fill(tabla, sqlSelect, sqlFrom, sqlWhere, sqlOrderBy, False, True, sqlGroupBy)

        ' Rows are only updated in this loop, never deleted, so every loaded pair stays in the
        ' result.
        For Each fila In tabla.Select         'Todas las Filas
            'Cálculo del SA (stock calculado)
            If Not (fila.IsUINull) Then
                udsIniciales = fila.UI
            Else
                udsIniciales = 0
            End If

            If Not (fila.IsUCNull) Then
                udsCompradas = fila.UC
            Else
                udsCompradas = 0
            End If

            If Not (fila.IsURINull) Then
                udsRegEntrada = fila.URI
            Else
                udsRegEntrada = 0
            End If

            If Not (fila.IsURONull) Then
                udsRegSalida = fila.URO
            Else
                udsRegSalida = 0
            End If

            If Not (fila.IsUTINull) Then
                udsTraspEntrada = fila.UTI
            Else
                udsTraspEntrada = 0
            End If

            If Not (fila.IsUTONull) Then
                udsTraspSalida = fila.UTO
            Else
                udsTraspSalida = 0
            End If

            If Not (fila.IsUVentaNull) Then
                udsVentas = fila.UVenta
            Else
                udsVentas = 0
            End If

            If Not (fila.IsUAlbaVNull) Then
                udsAlbaranes = fila.UAlbaV
            Else
                udsAlbaranes = 0
            End If

            ' UV is the sum of sales movements and sales delivery note units, both of them exits.
            ' UR is a net because URO is negative: URI 5 and URO -2 give UR 3. UT is entries minus
            ' exits.
            udsVendidas = udsVentas + udsAlbaranes
            udsRegularizadas = udsRegEntrada + udsRegSalida
            fila.UR = udsRegularizadas
            udsTraspasadas = udsTraspEntrada - udsTraspSalida
            fila.UT = udsTraspasadas
            fila.UV = udsVendidas
            ' Any tipoPrecio other than 1, including 0, uses UPC.
            If tipoPrecio = 1 Then
                precio = fila.PMC
            Else
                precio = fila.UPC
            End If

            ' Every amount uses the same row price, so each amount is proportional to its units.
            ' Example: price 2.50 and UC 4 give ImpC 10.
            impIniciales = udsIniciales * precio
            impCompradas = udsCompradas * precio
            impRegEntrada = udsRegEntrada * precio
            impRegSalida = udsRegSalida * precio
            impTraspEntrada = udsTraspEntrada * precio
            impTraspSalida = udsTraspSalida * precio
            impVentas = udsVentas * precio
            impAlbaranes = udsAlbaranes * precio
            impVendidas = impVentas + impAlbaranes
            fila.ImpI = impIniciales
            fila.ImpC = impCompradas
            fila.ImpRI = impRegEntrada
            fila.ImpRO = impRegSalida
            ' ImpR, ImpT and ImpV mirror UR, UT and UV as amounts, keeping the same signs.
            fila.ImpR = impRegEntrada + impRegSalida
            fila.ImpTI = impTraspEntrada
            fila.ImpTO = impTraspSalida
            fila.ImpT = impTraspEntrada - impTraspSalida
            fila.ImpVenta = impVentas
            fila.ImpAlbaV = impAlbaranes
            fila.ImpV = impVendidas
            ' The price column that was not used is zeroed, so the row shows which price produced
            ' the amounts.
            If tipoPrecio = 1 Then
                fila.PMC = precio
                fila.UPC = 0
            Else
                fila.PMC = 0
                fila.UPC = precio
            End If
            ' With incluirIniciales false, UTotal is only the net change over the period. Example:
            ' UI 10, UC 5, UR 1, UT -2 and UV 6 give 8 with initial stock and -2 without.
            If incluirIniciales = True Then
                udsTotal = udsIniciales + udsCompradas + udsRegEntrada + udsTraspEntrada + udsRegSalida - udsTraspSalida - udsVendidas
            Else
                udsTotal = udsCompradas + udsRegEntrada + udsTraspEntrada + udsRegSalida - udsTraspSalida - udsVendidas
            End If

            fila.UTotal = udsTotal
            ' ImpTotal uses the same price, so it equals UTotal times whichever of PMC or UPC was
            ' kept above.
            fila.ImpTotal = udsTotal * precio
        Next

    End Sub

End Class
