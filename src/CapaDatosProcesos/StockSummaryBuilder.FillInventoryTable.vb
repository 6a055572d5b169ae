' Builds an inventory snapshot per warehouse and article at a given date. One SQL statement sums
' each kind of stock movement for every article and warehouse pair up to FechaInventario, and
' TA.Fill loads those rows into the typed table. A loop then turns the sums into stock on hand, a
' unit price and a valuation. The price columns depend on TipoValoracion, which both the SQL text
' and the later Select Case branches read, so the two must stay in step. ByTipoIVA can then add
' purchase tax, using article, tax code and supplier readers that are reused for every row, before
' unwanted rows are deleted and the table's changes are accepted.
Imports CapaUtil

Partial Public Class StockSummaryBuilder

    ''' <summary>
    ''' Tabla gets one row per warehouse and article pair inside the code ranges that has at least
    ''' one movement; SA receives the stock, Precio the unit price and Valoracion the value. Besides
    ''' the four kinds listed at the end of this line, TipoValoracion 5 and 6 read the first
    ''' Articulos_Stock line for that article and warehouse, ordered by Linea.
    ''' </summary>
    Public Shared Sub FillInventoryTable(ByRef Tabla As CapaDatos_Stocks.DsStock.DTInventarioDataTable, ByVal CodigoAlmacen1 As Decimal, ByVal CodigoAlmacen2 As Decimal, ByVal CodigoFamilia1 As Decimal, ByVal CodigoFamilia2 As Decimal, ByVal CodigoSubfamilia1 As Decimal, ByVal CodigoSubfamilia2 As Decimal, ByVal CodigoArticulo1 As Decimal, ByVal CodigoArticulo2 As Decimal, ByVal FechaInventario As Date, ByVal TipoValoracion As Integer, ByVal NoIncluirArticulosSinStock As Boolean, Optional ByVal SoloArticulosSinNumeroSerie As Boolean = False, Optional ByVal SoloArticulosSinTyC As Boolean = False, Optional ByVal ByTipoIVA As Integer = 1, Optional ByVal SoloArticulosSinTrazabilidad As Boolean = False, Optional ByVal HUCPxTipoIVA As Boolean = False) 'Tipo Valoracion 1=PMC,2=UPC,3=Precio Medio Compra,4=Precio Medio Compra si existe si no UPC
        ' Lower bound of every dated subquery, so each dated sum covers all movements up to
        ' FechaInventario.
        Dim FechaMinima As Date = zSQL.FechaMinima()
        Dim TA As New zTableAdapter
        Dim sSQL_select1 As String = ""
        Dim sSQL_from1 As String = ""
        Dim sSQL_where1 As String = ""
        Dim sSQL_orderby As String = ""
        Dim sSQL_select As String = ""
        Dim K As Decimal = 0
        Dim Precio As Decimal = 0
        Dim PrecioUPCAux2 As Decimal = 0
        Dim _Valoracion As Decimal = 0
        Dim DejarLinea As Boolean
        ' Reused for every row in the tax branches below; each Leer call reloads it, so its
        ' contents describe only the row being processed.
        Dim _Articulo As ArticuloMantenimiento = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim _CodigoIVA As TaxCalculator = New TaxCalculator
        Dim _Proveedores As SupplierReader = New SupplierReader
        sSQL_select1 &= "Almacenes.Codigo As CodAlmacen," & vbCrLf
        sSQL_select1 &= "Almacenes.Descripcion AS NomAlmacen," & vbCrLf
        sSQL_select1 &= "Articulos.CodFamilia AS CodFamilia," & vbCrLf
        sSQL_select1 &= "(SELECT Descripcion FROM Familias WHERE Articulos.CodFamilia = Familias.Codigo) AS NomFamilia," & vbCrLf
        sSQL_select1 &= "Articulos.CodSubfamilia AS CodSubfamilia," & vbCrLf
        sSQL_select1 &= "(SELECT Descripcion FROM SubFamilias WHERE Articulos.CodSubfamilia = SubFamilias.Codigo) AS NomSubfamilia," & vbCrLf
        sSQL_select1 &= "Articulos.Codigo As CodArticulo," & vbCrLf
        sSQL_select1 &= "Articulos.Descripcion AS NomArticulo," & vbCrLf
        ' UI has no date filter, so initial stock counts whatever FechaInventario is.
        sSQL_select1 &= "(SELECT SUM(Uds) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS UI," & vbCrLf
        ' Purchase units include gift units and are scaled by Coeficiente, so 2 units plus 1 gift
        ' with Coeficiente 12 add 36.
        sSQL_select1 &= "(SELECT SUM((Uds + Uds_Regaladas) * Coeficiente) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UC," & vbCrLf
        ' Regularizations and manufacturing are split by sign into an in column and an out column,
        ' so URO and UFO are sums of negative values.
        sSQL_select1 &= "(SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds >= 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS URI," & vbCrLf
        sSQL_select1 &= "(SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds < 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS URO," & vbCrLf
        sSQL_select1 &= "(SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds >= 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UFI," & vbCrLf
        sSQL_select1 &= "(SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds < 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UFO," & vbCrLf
        ' A transfer is input for its Alma_Entrada warehouse and output for its Alma_Salida
        ' warehouse, so it moves stock between two result rows without changing the article's
        ' total across both.
        sSQL_select1 &= "(SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Entrada = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UTI," & vbCrLf
        sSQL_select1 &= "(SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Salida = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UTO," & vbCrLf
        sSQL_select1 &= "(SELECT SUM(Uds) FROM Ventas_Movimientos_Stock WHERE (Articulo = Articulos.Codigo AND Ventas_Movimientos_Stock.Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UV," & vbCrLf
        sSQL_select1 &= "(SELECT SUM(Unidades) FROM AlbaranesVenta_SubLineas_Stock WHERE (Articulo = Articulos.Codigo AND AlbaranesVenta_SubLineas_Stock.Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS UG," & vbCrLf
        ' The trailing comma here is completed by the price columns appended in the Select Case
        ' below.
        sSQL_select1 &= "Articulos.Tipo_Envase_Unidad AS EnvaseUd," & vbCrLf
        Select Case TipoValoracion
            Case 1
                sSQL_select1 &= "Articulos.PMC AS Precio"
            Case 2
                ' PMCAux is selected only here and in case 6, and the HUCPxTipoIVA fallback below
                ' reads it.
                sSQL_select1 &= "Articulos.UPC AS Precio, Articulos.PMC as PMCAux"
            Case 3
                ' Case 3 selects amounts rather than a price: the initial-stock total and the
                ' purchase total, which the row loop later divides by units.
                sSQL_select1 &= "(SELECT SUM(Precio_Total) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS ImportePMC," & vbCrLf
                sSQL_select1 &= "(SELECT SUM(Total) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS ImportePMC2"
            Case 4
                sSQL_select1 &= "(SELECT SUM(Precio_Total) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) AS ImportePMC," & vbCrLf
                sSQL_select1 &= "(SELECT SUM(Total) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) AS ImportePMC2," & vbCrLf
                ' Unit price of the most recent purchase line (latest Fecha, then Codigo, then
                ' Linea). A line with zero units gives 0, while no line at all gives NULL, which
                ' the loop replaces with the average price.
                sSQL_select1 &= "(SELECT TOP(1) (CASE (Uds * Coeficiente) WHEN 0 THEN 0 ELSE Total / (Uds * Coeficiente) END) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & ") ORDER BY Fecha DESC, Codigo DESC, Linea DESC) AS ImporteUPC"
            Case 5
                sSQL_select1 &= "(SELECT TOP(1) PMC FROM Articulos_Stock WHERE (Codigo = Articulos.Codigo AND Codigo_Almacen = Almacenes.Codigo) ORDER BY Linea) AS Precio"
            Case 6
                sSQL_select1 &= "(SELECT TOP(1) UPC FROM Articulos_Stock WHERE (Codigo = Articulos.Codigo AND Codigo_Almacen = Almacenes.Codigo) ORDER BY Linea) AS Precio, "
                sSQL_select1 &= "(SELECT TOP(1) PMC FROM Articulos_Stock WHERE (Codigo = Articulos.Codigo AND Codigo_Almacen = Almacenes.Codigo) ORDER BY Linea) AS PMCAux"
        End Select
        ' A cross join of every article with every warehouse; the WHERE clause below narrows it to
        ' pairs inside the ranges that have some movement.
        sSQL_from1 &= "Articulos," & vbCrLf
        sSQL_from1 &= "Almacenes"
        ' Each range is inclusive at both ends, and a first code larger than the second returns no
        ' rows.
        sSQL_where1 &= "Almacenes.Codigo >= " & CodigoAlmacen1 & " AND Almacenes.Codigo <= " & CodigoAlmacen2 & " AND " & vbCrLf
        sSQL_where1 &= "Articulos.Codigo >= " & CodigoArticulo1 & " AND Articulos.Codigo <= " & CodigoArticulo2 & " AND " & vbCrLf
        sSQL_where1 &= "Articulos.CodFamilia >= " & CodigoFamilia1 & " AND Articulos.CodFamilia <= " & CodigoFamilia2 & " AND " & vbCrLf
        sSQL_where1 &= "Articulos.CodSubfamilia >=" & CodigoSubfamilia1 & " AND Articulos.CodSubfamilia <= " & CodigoSubfamilia2 & " AND " & vbCrLf
        sSQL_where1 &= "Articulos.Es_Inventariable='True' AND" & vbCrLf
        ' Each optional filter ends with AND so that the parenthesized group appended after it
        ' closes the chain; a new filter must keep that form.
        If SoloArticulosSinNumeroSerie = True Then ' solo articulos de productos sin numero de serie
            sSQL_where1 &= "Articulos.Articulo_Con_Num_Serie='False' AND " & vbCrLf
        End If
        If SoloArticulosSinTyC = True Then ' solo articulos de productos sinTyC
            sSQL_where1 &= "Articulos.Articulo_TyC='False' AND " & vbCrLf
        End If
        If SoloArticulosSinTrazabilidad = True Then ' solo articulos de productos sin trazabilidad
            sSQL_where1 &= "Articulos.Articulo_Trazabilidad='False' AND " & vbCrLf
        End If
        ' Keeps a pair only if at least one movement sum is non-NULL, meaning that a record of
        ' that kind exists for that article and warehouse. A pair whose movements add up to zero
        ' still passes and gets stock 0. These conditions repeat the subqueries of sSQL_select1
        ' and must match them.
        sSQL_where1 &= "(" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM StockInicial_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND StockInicial_Lineas.Almacen = Almacenes.Codigo)) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM((Uds + Uds_Regaladas) * Coeficiente) FROM AlbaranesC_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Cod_Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds >= 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM Regularizaciones_Sublineas WHERE (Cod_Articulo = Articulos.Codigo AND Regularizaciones_Sublineas.Almacen = Almacenes.Codigo AND Regularizaciones_Sublineas.Uds < 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds >= 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM Fabricaciones_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND Fabricaciones_Lineas.Almacen = Almacenes.Codigo AND Fabricaciones_Lineas.Uds < 0 AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Entrada = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM TraspasoAlmacenes_Lineas WHERE (Cod_Articulo = Articulos.Codigo AND TraspasoAlmacenes_Lineas.Alma_Salida = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Uds) FROM Ventas_Movimientos_Stock WHERE (Articulo = Articulos.Codigo AND Ventas_Movimientos_Stock.Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL OR" & vbCrLf
        sSQL_where1 &= "NOT (SELECT SUM(Unidades) FROM AlbaranesVenta_SubLineas_Stock WHERE (Articulo = Articulos.Codigo AND AlbaranesVenta_SubLineas_Stock.Almacen = Almacenes.Codigo AND " & zSQL.FechaEntre("Fecha", FechaMinima, FechaInventario) & " )) IS NULL " & vbCrLf
        sSQL_where1 &= ")" & vbCrLf

        'campos a seleccionar
        sSQL_select &= "Almacenes.Codigo,Almacenes.Descripcion,Articulos.Codigo, Articulos.Descripcion,Articulos.CodFamilia,Articulos.CodSubfamilia,Articulos.Tipo_Envase_Unidad"
        ' Only cases 1 and 2 take their price straight from Articulos columns, so only they add
        ' those columns here; the other cases read prices through subqueries.
        Select Case TipoValoracion
            Case 1
                sSQL_select &= ",Articulos.PMC"
            Case 2
                sSQL_select &= ",Articulos.UPC, Articulos.PMC"
        End Select

        sSQL_orderby &= "Almacenes.Codigo, Articulos.Codigo"
        ' Rows arrive ordered by warehouse and then by article code.
        TA.Fill(Tabla, sSQL_select1, sSQL_from1, sSQL_where1, sSQL_orderby, False, True, sSQL_select)


        'aqui hace el calculo del stock real
        If HUCPxTipoIVA Then
            ' Only valuations 2 and 6 select PMCAux, so the fallback is limited to them.
            If TipoValoracion = 2 OrElse TipoValoracion = 6 Then
                Dim linValor As DataRow
                For Each linValor In Tabla.Select()
                    Dim fila As CapaDatos_Stocks.DsStock.DTInventarioRow = linValor
                    ' A zero price falls back to PMCAux. This must run before the main loop,
                    ' because the valuation there multiplies stock by Fila.Precio.
                    If (fila.Precio = 0) Then
                        fila.Precio = fila.PMCAux
                    End If
                Next
            End If
        End If

        Dim Lin As DataRow
        ' Select() returns an array of the rows, so deleting rows inside the loop does not disturb
        ' the iteration.
        For Each Lin In Tabla.Select()
            Dim Fila As CapaDatos_Stocks.DsStock.DTInventarioRow = Lin
            Dim UI, UC, URI, URO, UTI, UTO, UFI, UFO, UV, UG As Decimal
            Dim _ImportePMC, _ImportePMC2 As Decimal

            ' A sum is NULL when no record of that kind exists, and it counts as 0.
            If Fila.IsUINull = False Then UI = Fila.UI Else UI = 0
            If Fila.IsUCNull = False Then UC = Fila.UC Else UC = 0
            If Fila.IsURINull = False Then URI = Fila.URI Else URI = 0
            If Fila.IsURONull = False Then URO = Fila.URO Else URO = 0
            If Fila.IsUFINull = False Then UFI = Fila.UFI Else UFI = 0
            If Fila.IsUFONull = False Then UFO = Fila.UFO Else UFO = 0
            If Fila.IsUTINull = False Then UTI = Fila.UTI Else UTI = 0
            If Fila.IsUTONull = False Then UTO = Fila.UTO Else UTO = 0
            If Fila.IsUVNull = False Then UV = Fila.UV Else UV = 0
            If Fila.IsUGNull = False Then UG = Fila.UG Else UG = 0

            ' URI, UFI and UTI add stock; URO and UFO already hold negative sums and are added, and
            ' UTO, UV and UG subtract it. For example,
            ' UI 10, UC 5 and UV 3 with nothing else give a stock of 12.
            Dim St As Decimal = (UI + UC + URI + UTI + UFI + URO - UTO + UFO - UV - UG)
            ' SA is stored before any deletion test, so rows kept at the end always carry their
            ' stock.
            Fila.SA = St
            Select Case TipoValoracion
                Case 1, 2, 5, 6
                    ' Uses the price from the query, or the replacement made above. For example,
                    ' stock 12 at price 2.5 gives 30.
                    _Valoracion = St * Fila.Precio
                    Fila.Valoracion = _Valoracion
                Case 3
                    ' Weighted average over initial stock and purchases: an initial amount of 50
                    ' for 10 units plus purchases of 40 for 5 units gives 90 / 15 = 6. Gift units
                    ' are in UC but not in the purchase total, so they lower this price. A zero
                    ' divisor gives price 0 and therefore a valuation of 0.
                    If (UI + UC) <> 0 Then
                        If Fila.IsImportePMCNull = False Then _ImportePMC = Fila.ImportePMC Else _ImportePMC = 0.0
                        If Fila.IsImportePMC2Null = False Then _ImportePMC2 = Fila.ImportePMC2 Else _ImportePMC2 = 0.0
                        Precio = (_ImportePMC + _ImportePMC2) / (UI + UC)
                    Else
                        Precio = 0
                    End If
                    _Valoracion = St * Precio
                    Fila.Valoracion = _Valoracion
                    Fila.Precio = Precio
                Case 4
                    ' Same average as case 3. Here it is only the fallback for the last purchase
                    ' price.
                    If (UI + UC) <> 0 Then
                        If Fila.IsImportePMCNull = False Then _ImportePMC = Fila.ImportePMC Else _ImportePMC = 0.0
                        If Fila.IsImportePMC2Null = False Then _ImportePMC2 = Fila.ImportePMC2 Else _ImportePMC2 = 0.0
                        Precio = (_ImportePMC + _ImportePMC2) / (UI + UC)
                    Else
                        Precio = 0
                    End If
                    ' The last purchase price wins when one exists. Only a NULL ImporteUPC,
                    ' meaning no purchase line, falls back to the average above. Fila.Precio is
                    ' overwritten with the price actually used.
                    If Fila.IsImporteUPCNull = False Then PrecioUPCAux2 = Fila.ImporteUPC Else PrecioUPCAux2 = Precio
                    _Valoracion = St * PrecioUPCAux2
                    Fila.Valoracion = _Valoracion
                    Fila.Precio = PrecioUPCAux2
            End Select
            ' Value 1 and any unlisted value leave Valoracion without tax. Cases 2 to 4 change it
            ' only when the article can be read.
            Select Case ByTipoIVA
                Case 1
                Case 2
                    If _Articulo.Leer(Fila.CodArticulo) Then
                        If _CodigoIVA.Leer(_Articulo.Article.Cod_IVA_Compra) Then
                            ' Valoracion 100 with Iva 10 gives 110 before it goes through
                            ' zDecimales.FPrecio.
                            K = Fila.Valoracion * (1 + _CodigoIVA.Cabecera.Iva / 100)
                            Fila.Valoracion = zDecimales.FPrecio(K)
                        End If
                    End If
                Case 3
                    If _Articulo.Leer(Fila.CodArticulo) Then
                        If _CodigoIVA.Leer(_Articulo.Article.Cod_IVA_Compra) Then
                            ' Iva 10 plus Recargo 1.4 turns a value of 100 into 111.4.
                            K = Fila.Valoracion * (1 + (_CodigoIVA.Cabecera.Iva + _CodigoIVA.Cabecera.Recargo) / 100)
                            Fila.Valoracion = zDecimales.FPrecio(K)
                        End If
                    End If
                Case 4
                    If _Articulo.Leer(Fila.CodArticulo) Then
                        ' If the tax code cannot be read, both rates stay 0, so the factor is 1
                        ' but the value still goes through zDecimales.FPrecio.
                        Dim ivaCompra As Decimal = 0
                        Dim recargo As Decimal = 0
                        If _CodigoIVA.Leer(_Articulo.Article.Cod_IVA_Compra) Then
                            ivaCompra = _CodigoIVA.Cabecera.Iva
                            recargo = _CodigoIVA.Cabecera.Recargo
                        End If

                        Dim sumatorioIvaYRecargo As Decimal = ivaCompra

                        Dim proveedor As Decimal = _Articulo.Article.Proveedor_Por_Defecto
                        ' AndAlso short-circuits: the supplier is read only for a positive code,
                        ' and Recargo_Equivalencia is checked only after a successful read.
                        Dim proveedorTieneRE As Boolean = proveedor > 0 AndAlso _Proveedores.Leer(proveedor) AndAlso
                                                          _Proveedores.Cabecera.Recargo_Equivalencia

                        ' Without Recargo_Equivalencia this case gives the same result as case 2.
                        If proveedorTieneRE Then sumatorioIvaYRecargo += recargo

                        K = Fila.Valoracion * (1 + (sumatorioIvaYRecargo) / 100)
                        Fila.Valoracion = zDecimales.FPrecio(K)
                    End If
                Case Else
            End Select
            DejarLinea = False
            ' Zero-stock rows are removed first. DejarLinea then skips the inactive check, because
            ' reading a column of a deleted row throws in ADO.NET.
            If St = 0 And NoIncluirArticulosSinStock = True Then
                Lin.Delete()
                DejarLinea = True
            End If
            If DejarLinea = False Then
                ' Inactive articles are dropped whatever their stock.
                If ArticuloMantenimiento.IsInactive(Fila.CodArticulo) Then
                    Lin.Delete()
                End If
            End If

        Next
        ' Commits the deletions so those rows leave the table, and marks the computed SA, Precio
        ' and Valoracion values as unchanged.
        Tabla.AcceptChanges()
    End Sub

End Class
