' Posts a day's sales summary to stock or undoes an earlier posting, and repeats this over a range
' of days and terminals. ApplySalesSummary walks each summary line and picks the outgoing
' warehouse from the line's terminal. It costs the line and its sublines through ReadArticleCosts
' and collects stock, lot and TyC rows through AddLineMovement and AddSublineMovement. It then
' hands those rows to PostStockMovements in one call, saves TyC movements, resets pending units
' and writes the four summary tables back. RecalculateStock2 loads one day at a time and feeds it
' to ApplySalesSummary, while SplitUnits and MergeUnits convert between sold units and stored
' units scaled by the recipe factor.
Imports CapaDatos_Stocks

Partial Public Class StockSummaryBuilder


    ''' <summary>
    ''' tipoActualizacion 1 posts only rows with pending units and moves their pending units; any
    ''' other value undoes every row using its full units. fechaMovimiento dates the lot and stock
    ''' postings, while sublines are matched by each line's own Fecha. When posting,
    ''' mostrarMsgErrorCostes makes the unit cost come from the row's stored cost instead of the
    ''' article's current cost.
    ''' </summary>
    Public Shared Sub ApplySalesSummary(ByVal dsResumen As CapaDatos_Stocks.DsResumenVentas, ByVal tipoActualizacion As Integer, ByVal fechaMovimiento As Date, Optional ByVal mostrarMsgErrorCostes As Boolean = False)

        Dim taCabecera As New CapaUtil.zTableAdapter
        Dim taLineas As New CapaUtil.zTableAdapter
        Dim taSublineas As New CapaUtil.zTableAdapter
        Dim taLotes As New CapaUtil.zTableAdapter

        Dim rowCabecera As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_CabeceraRow
        Dim rowLinea As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_LineasRow
        Dim rowSublinea As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_SublineasRow



        Dim costePmcUnitario As Decimal
        Dim costeUpcUnitario As Decimal

        ' A single instance is reused by ReadArticleCosts for every article read in this call.
        Dim articuloMant As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)

        Dim costePmc As Decimal, costeUpc As Decimal


        Dim codArticulo As Decimal

        ' Collects one stock row per moved line or subline; nothing is posted until it reaches
        ' PostStockMovements after the loop.
        Dim dtStock As New CapaDatos_Stocks.DsStock.DTStockDataTable

        ' Incremented once per movement added, so the count runs across lines and sublines of all
        ' terminals in one call.
        Dim numLinea As Integer = 0
        Dim validadorTerminal As New TerminalMaintenanceValidator(False, False, False, False, False)

        Dim Fecha_Actualizar As Date
        Dim Cos_PMC_Lin As Decimal
        Dim Cos_UPC_Lin As Decimal

        Dim Cos_PMC_SubLin As Decimal
        Dim Cos_UPC_SubLin As Decimal
        Dim Tot_PVP_SubLin As Decimal
        Dim Uds_SubLin As Decimal

        Dim sWhereFilter As String

        ' Terminal cache key: validadorTerminal is read again only when a row's terminal differs
        ' from this value.
        Dim terminal_actual_leido As Decimal = 0D

        Dim almacen_por_defecto_terminal As Decimal
        Dim almacen_comanda_externa As Decimal

        Dim almacen_salida As Decimal
        Dim modoCoste As Integer

        ' Sign given to every line and subline stock movement: 1 when posting, -1 when undoing. It
        ' also decides whether stored costs or article costs price a row, and whether units are
        ' scaled by the purchase factor afterwards.
        Dim actualizacion_linea_o_actualizacion_sublinea As Decimal


        ' Lot stock lines built from the lot rows below, passed with the stock rows to
        ' PostStockMovements.
        Dim LotesStock As New CapaDatos_Stocks.DSTrazabilidad.StockLotes_LineasDataTable

        ' TyC stock changes and the day's TyC sales movements, both filled by AddLineMovement for
        ' TyC lines only.
        Dim v_tbStockLineas_Tyc_TabTyc As New CapaDatos_Stocks.DsTyC.DTStockTyCDataTable
        Dim v_tbVentas_Movimientos_Stock_TyC As New CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCDataTable

        ' Out values of ReadArticleCosts: this one receives purchaseFactor, which scales cost and
        ' stored units. The next receives unitFactor, which scales units sold and price. Both are
        ' 1 for an article without a recipe.
        Dim coste_varible_compra As Decimal = 0D
        Dim factor_varible_til_compra As Decimal = 0D

        Dim v_tbVentas_Movimientos_Stock_Lotes As New CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_LotesDataTable

        Dim rowLote As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_LotesRow
        Dim rowMovLote As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_LotesRow
        Dim taMovimientosLotes As New CapaUtil.zTableAdapter


        ' Posting keeps only lines still holding pending units, so posting a second time skips
        ' what was already posted; undoing takes every line.
        If tipoActualizacion = 1 Then
            actualizacion_linea_o_actualizacion_sublinea = 1
            sWhereFilter = "Uds_Pendientes <> 0"
        Else
            actualizacion_linea_o_actualizacion_sublinea = -1
            sWhereFilter = ""
        End If


        ' Cost mode 2 reads PMC and UPC from the article's stock line in the outgoing warehouse,
        ' while mode 1 reads them from the article itself.
        If AppState.GeneralParams.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 2 Then
            modoCoste = 2
        Else
            modoCoste = 1
        End If

        ' Select with an empty filter returns every row.
        For Each rowLinea In dsResumen.ResumenVentas_Lineas.Select(sWhereFilter)

            ' Reset per line so a line whose article cannot be read keeps no unit cost from the
            ' previous line.
            costePmcUnitario = 0 'pmc si estamos actualizando una línea, siempre que actualización parcial
            costeUpcUnitario = 0 'upc si estamos actualizando una línea, siempre que actualización parcial

            If terminal_actual_leido <> rowLinea.Terminal Then

                validadorTerminal.Leer(rowLinea.Terminal)

                terminal_actual_leido = rowLinea.Terminal
                almacen_por_defecto_terminal = validadorTerminal.DatosTerminal.Almacen_Salida
                ' The external-order warehouse is used only when it is set, differs from the
                ' terminal's default and exists; otherwise Weblink lines also leave from the
                ' default warehouse.
                If validadorTerminal.DatosTerminal.Almacen_Salida_Comandas_Externas > 0 AndAlso validadorTerminal.DatosTerminal.Almacen_Salida_Comandas_Externas <> validadorTerminal.DatosTerminal.Almacen_Salida AndAlso WarehouseLookup.WarehouseExists(validadorTerminal.DatosTerminal.Almacen_Salida_Comandas_Externas) Then
                    almacen_comanda_externa = validadorTerminal.DatosTerminal.Almacen_Salida_Comandas_Externas
                Else

                    almacen_comanda_externa = almacen_por_defecto_terminal

                End If

            End If

            almacen_salida = almacen_por_defecto_terminal

            ' Lines flagged Weblink leave from the external-order warehouse, all others from the
            ' terminal's default warehouse.
            If rowLinea.Weblink Then
                almacen_salida = almacen_comanda_externa
            End If


            'Lechazo / Platos del Día / MPM se guarda en la línea y sublínea
            'los unidades diferentes a las unidades vendidas en caso de jugar 
            'con las cantidades para pesar una canal o un plato de comida
            'o el uso de recetas

            If rowLinea.Tipo = 1 Or rowLinea.Tipo = 2 Then

                ' For types 1 and 2, breakdown-type-1 sublines are costed and moved first and
                ' their sums go to the line's _Suplementos columns. The line is then costed and
                ' moved on its own.
                Cos_PMC_SubLin = 0
                Cos_UPC_SubLin = 0
                Tot_PVP_SubLin = 0
                Uds_SubLin = 0

                ' Sublines are tied to the line by date, terminal, article and line number, with
                ' FechaMem supplying the date in the filter expression.
                For Each rowSublinea In dsResumen.ResumenVentas_Sublineas.Select("Fecha = " & CapaUtil.zSQL.FechaMem(rowLinea.Fecha) & " AND Terminal = " & rowLinea.Terminal & " AND Cod_Articulo = " & rowLinea.Cod_Articulo & " AND Linea = " & rowLinea.Linea & " AND Tipo_Desglose_Sublinea = 1")

                    codArticulo = rowSublinea.Cod_Articulo_Sublinea


                    ' A subline whose article cannot be read is skipped entirely: it gets no cost,
                    ' no movement and no share of the supplement totals.
                    If ReadArticleCosts(articuloMant, modoCoste, codArticulo, almacen_salida, costePmc, costeUpc, coste_varible_compra, factor_varible_til_compra) Then


                        ' Uds and Uds_Pendientes are scaled before any cost is derived, so the
                        ' unit costs below divide by the scaled units.
                        If factor_varible_til_compra <> 1 Then
                            ApplyUnitFactor(rowSublinea, "Uds", "Uds_Pendientes", factor_varible_til_compra)
                        End If


                        ' When undoing, or when posting with mostrarMsgErrorCostes, the unit cost
                        ' is stored cost over units, with zero units giving zero; for example
                        ' Coste_PMC 6 over Uds 3 gives 2. Otherwise the article's current PMC and
                        ' UPC are used.
                        If actualizacion_linea_o_actualizacion_sublinea < 0 Then
                            If rowSublinea.Uds = 0 Then
                                costePmcUnitario = 0
                                costeUpcUnitario = 0
                            Else
                                costePmcUnitario = rowSublinea.Coste_PMC / rowSublinea.Uds
                                costeUpcUnitario = rowSublinea.Coste_UPC / rowSublinea.Uds
                            End If
                        ElseIf mostrarMsgErrorCostes Then
                            If rowSublinea.Uds = 0 Then
                                costePmcUnitario = 0
                                costeUpcUnitario = 0
                            Else
                                costePmcUnitario = rowSublinea.Coste_PMC / rowSublinea.Uds
                                costeUpcUnitario = rowSublinea.Coste_UPC / rowSublinea.Uds
                            End If
                        Else
                            costePmcUnitario = costePmc
                            costeUpcUnitario = costeUpc
                        End If

                        ' Precio is Total scaled by the unit factor, which is 1 for articles
                        ' without a fixed recipe part.
                        rowSublinea.Precio = rowSublinea.Total * factor_varible_til_compra

                        ' Cost is units times purchase factor times unit cost: Uds 4, purchase
                        ' factor 0.5 and unit PMC 2 give Coste_PMC 4.
                        rowSublinea.Coste_PMC = rowSublinea.Uds * coste_varible_compra * costePmcUnitario
                        rowSublinea.Coste_UPC = rowSublinea.Uds * coste_varible_compra * costeUpcUnitario

                        ' Posting moves only sublines with pending units, while undoing moves
                        ' every subline; both branches add the subline to the supplement totals.
                        If ((tipoActualizacion = 1 AndAlso rowSublinea.Uds_Pendientes <> 0) OrElse tipoActualizacion <> 1) Then
                            rowSublinea.Almacen = almacen_salida
                            numLinea += 1
                            AddSublineMovement(dtStock, rowSublinea, numLinea, actualizacion_linea_o_actualizacion_sublinea, LotesStock)
                            Cos_PMC_SubLin += rowSublinea.Coste_PMC
                            Cos_UPC_SubLin += rowSublinea.Coste_UPC
                            Tot_PVP_SubLin += rowSublinea.Total
                            Uds_SubLin += rowSublinea.Uds

                            ' After posting, Uds is scaled by the purchase factor, the stored form
                            ' that SplitUnits converts back. In this loop that happens only for
                            ' sublines that were moved.
                            If actualizacion_linea_o_actualizacion_sublinea > 0 Then
                                rowSublinea.Uds *= coste_varible_compra
                            End If

                        Else

                            Cos_PMC_SubLin += rowSublinea.Coste_PMC
                            Cos_UPC_SubLin += rowSublinea.Coste_UPC
                            Tot_PVP_SubLin += rowSublinea.Total
                            Uds_SubLin += rowSublinea.Uds

                        End If

                    End If

                Next

                ' The line's own article is costed after its sublines, with the same rules.
                codArticulo = rowLinea.Cod_Articulo


                ' If the line's article cannot be read, the line gets no costs, warehouse,
                ' supplement totals or movement, even though its sublines may already have been
                ' moved.
                If ReadArticleCosts(articuloMant, modoCoste, codArticulo, almacen_salida, costePmc, costeUpc, coste_varible_compra, factor_varible_til_compra) Then

                    If factor_varible_til_compra <> 1 Then
                        ApplyUnitFactor(rowLinea, "Uds", "Uds_Pendientes", factor_varible_til_compra)
                    End If


                    If actualizacion_linea_o_actualizacion_sublinea < 0 Then
                        If rowLinea.Uds = 0 Then
                            costePmcUnitario = 0
                            costeUpcUnitario = 0
                        Else
                            costePmcUnitario = rowLinea.Coste_PMC / rowLinea.Uds
                            costeUpcUnitario = rowLinea.Coste_UPC / rowLinea.Uds
                        End If
                    ElseIf mostrarMsgErrorCostes Then
                        If rowLinea.Uds = 0 Then
                            costePmcUnitario = 0
                            costeUpcUnitario = 0
                        Else
                            costePmcUnitario = rowLinea.Coste_PMC / rowLinea.Uds
                            costeUpcUnitario = rowLinea.Coste_UPC / rowLinea.Uds
                        End If
                    Else
                        costePmcUnitario = costePmc
                        costeUpcUnitario = costeUpc
                    End If

                    rowLinea.Precio = rowLinea.Total * factor_varible_til_compra

                    rowLinea.Coste_PMC = rowLinea.Uds * coste_varible_compra * costePmcUnitario
                    rowLinea.Coste_UPC = rowLinea.Uds * coste_varible_compra * costeUpcUnitario

                    rowLinea.Almacen = almacen_salida
                    ' The supplement sums from the subline loop are stored beside the line's own
                    ' cost.
                    rowLinea.Coste_PMC_Suplementos = Cos_PMC_SubLin
                    rowLinea.Coste_UPC_Suplementos = Cos_UPC_SubLin
                    rowLinea.Total_PVP_Suplementos = Tot_PVP_SubLin
                    rowLinea.Uds_Suplementos = Uds_SubLin


                    numLinea += 1
                    ' Unlike sublines, the line is moved without its own pending check, since the
                    ' outer filter already limits posting to lines with pending units.
                    AddLineMovement(dtStock, rowLinea, numLinea, actualizacion_linea_o_actualizacion_sublinea, LotesStock, v_tbStockLineas_Tyc_TabTyc, v_tbVentas_Movimientos_Stock_TyC)

                    If actualizacion_linea_o_actualizacion_sublinea > 0 Then
                        rowLinea.Uds *= coste_varible_compra
                    End If
                End If

            End If

            ' Types 3 to 6 take their cost from breakdown-type-2 sublines, summed into the line's
            ' Coste_PMC and Coste_UPC. They then handle breakdown-type-1 sublines as supplements,
            ' and the line itself gets no stock movement.
            If rowLinea.Tipo = 3 Or rowLinea.Tipo = 4 Or rowLinea.Tipo = 5 Or rowLinea.Tipo = 6 Then

                Cos_PMC_Lin = 0
                Cos_UPC_Lin = 0

                For Each rowSublinea In dsResumen.ResumenVentas_Sublineas.Select("Fecha = " & CapaUtil.zSQL.FechaMem(rowLinea.Fecha) & " AND Terminal = " & rowLinea.Terminal & " AND Cod_Articulo = " & rowLinea.Cod_Articulo & " AND Linea = " & rowLinea.Linea & " AND Tipo_Desglose_Sublinea = 2")


                    codArticulo = rowSublinea.Cod_Articulo_Sublinea

                    If ReadArticleCosts(articuloMant, modoCoste, codArticulo, almacen_salida, costePmc, costeUpc, coste_varible_compra, factor_varible_til_compra) Then

                        If factor_varible_til_compra <> 1 Then
                            ApplyUnitFactor(rowSublinea, "Uds", "Uds_Pendientes", factor_varible_til_compra)
                        End If

                        If actualizacion_linea_o_actualizacion_sublinea < 0 Then
                            If rowSublinea.Uds = 0 Then
                                costePmcUnitario = 0
                                costeUpcUnitario = 0
                            Else
                                costePmcUnitario = rowSublinea.Coste_PMC / rowSublinea.Uds
                                costeUpcUnitario = rowSublinea.Coste_UPC / rowSublinea.Uds
                            End If
                        ElseIf mostrarMsgErrorCostes Then
                            If rowSublinea.Uds = 0 Then
                                costePmcUnitario = 0
                                costeUpcUnitario = 0
                            Else
                                costePmcUnitario = rowSublinea.Coste_PMC / rowSublinea.Uds
                                costeUpcUnitario = rowSublinea.Coste_UPC / rowSublinea.Uds
                            End If
                        Else
                            costePmcUnitario = costePmc
                            costeUpcUnitario = costeUpc
                        End If

                        ' Here price, cost and warehouse are rewritten only for sublines that are
                        ' moved.
                        If ((tipoActualizacion = 1 AndAlso rowSublinea.Uds_Pendientes <> 0) OrElse tipoActualizacion <> 1) Then
                            rowSublinea.Precio = rowSublinea.Total * factor_varible_til_compra

                            rowSublinea.Coste_PMC = rowSublinea.Uds * coste_varible_compra * costePmcUnitario
                            rowSublinea.Coste_UPC = rowSublinea.Uds * coste_varible_compra * costeUpcUnitario
                            rowSublinea.Almacen = almacen_salida
                            numLinea += 1
                            AddSublineMovement(dtStock, rowSublinea, numLinea, actualizacion_linea_o_actualizacion_sublinea, LotesStock)
                            Cos_PMC_Lin += rowSublinea.Coste_PMC
                            Cos_UPC_Lin += rowSublinea.Coste_UPC
                        Else
                            ' Sublines that are not moved still count toward the line cost, at
                            ' units times unit cost without the purchase factor: Uds 2 and unit
                            ' PMC 3 add 6.
                            Cos_PMC_Lin += rowSublinea.Uds * costePmcUnitario
                            Cos_UPC_Lin += rowSublinea.Uds * costeUpcUnitario
                        End If
                        ' Unlike the type 1 and 2 loop, units are scaled after posting whether or
                        ' not the subline was moved.
                        If actualizacion_linea_o_actualizacion_sublinea > 0 Then
                            rowSublinea.Uds *= coste_varible_compra
                        End If
                    End If

                Next

                ' Supplement sums restart here, because the loop above accumulated into
                ' Cos_PMC_Lin and Cos_UPC_Lin instead.
                Cos_PMC_SubLin = 0
                Cos_UPC_SubLin = 0
                Tot_PVP_SubLin = 0
                Uds_SubLin = 0


                ' Same handling as the supplement loop of types 1 and 2, except that units are
                ' scaled after posting for every subline whose article was read.
                For Each rowSublinea In dsResumen.ResumenVentas_Sublineas.Select("Fecha = " & CapaUtil.zSQL.FechaMem(rowLinea.Fecha) & " AND Terminal = " & rowLinea.Terminal & " AND Cod_Articulo = " & rowLinea.Cod_Articulo & " AND Linea = " & rowLinea.Linea & " AND Tipo_Desglose_Sublinea = 1")

                    codArticulo = rowSublinea.Cod_Articulo_Sublinea

                    If ReadArticleCosts(articuloMant, modoCoste, codArticulo, almacen_salida, costePmc, costeUpc, coste_varible_compra, factor_varible_til_compra) Then


                        If factor_varible_til_compra <> 1 Then
                            ApplyUnitFactor(rowSublinea, "Uds", "Uds_Pendientes", factor_varible_til_compra)
                        End If

                        If actualizacion_linea_o_actualizacion_sublinea < 0 Then
                            If rowSublinea.Uds = 0 Then
                                costePmcUnitario = 0
                                costeUpcUnitario = 0
                            Else
                                costePmcUnitario = rowSublinea.Coste_PMC / rowSublinea.Uds
                                costeUpcUnitario = rowSublinea.Coste_UPC / rowSublinea.Uds
                            End If

                        ElseIf mostrarMsgErrorCostes Then
                            If rowSublinea.Uds = 0 Then
                                costePmcUnitario = 0
                                costeUpcUnitario = 0
                            Else
                                costePmcUnitario = rowSublinea.Coste_PMC / rowSublinea.Uds
                                costeUpcUnitario = rowSublinea.Coste_UPC / rowSublinea.Uds
                            End If
                        Else
                            costePmcUnitario = costePmc
                            costeUpcUnitario = costeUpc
                        End If

                        rowSublinea.Precio = rowSublinea.Total * factor_varible_til_compra

                        rowSublinea.Coste_PMC = rowSublinea.Uds * coste_varible_compra * costePmcUnitario
                        rowSublinea.Coste_UPC = rowSublinea.Uds * coste_varible_compra * costeUpcUnitario
                        If ((tipoActualizacion = 1 AndAlso rowSublinea.Uds_Pendientes <> 0) OrElse tipoActualizacion <> 1) Then
                            rowSublinea.Almacen = almacen_salida
                            numLinea += 1
                            AddSublineMovement(dtStock, rowSublinea, numLinea, actualizacion_linea_o_actualizacion_sublinea, LotesStock)
                            Cos_PMC_SubLin += rowSublinea.Coste_PMC
                            Cos_UPC_SubLin += rowSublinea.Coste_UPC
                            Tot_PVP_SubLin += rowSublinea.Total
                            Uds_SubLin += rowSublinea.Uds
                        Else
                            Cos_PMC_SubLin += rowSublinea.Coste_PMC
                            Cos_UPC_SubLin += rowSublinea.Coste_UPC
                            Tot_PVP_SubLin += rowSublinea.Total
                            Uds_SubLin += rowSublinea.Uds
                        End If

                        If actualizacion_linea_o_actualizacion_sublinea > 0 Then
                            rowSublinea.Uds *= coste_varible_compra
                        End If

                    End If

                Next

                ' The line's cost is replaced by the sum of its breakdown-type-2 sublines.
                rowLinea.Coste_PMC = Cos_PMC_Lin
                rowLinea.Coste_UPC = Cos_UPC_Lin


                rowLinea.Almacen = almacen_salida
                rowLinea.Coste_PMC_Suplementos = Cos_PMC_SubLin
                rowLinea.Coste_UPC_Suplementos = Cos_UPC_SubLin
                rowLinea.Total_PVP_Suplementos = Tot_PVP_SubLin
                rowLinea.Uds_Suplementos = Uds_SubLin

            End If

        Next

        ' With traceability on, each lot row adds to the day's lot movement for its warehouse,
        ' article and lot, and adds a lot stock line for the posting below.
        If AppState.GeneralParams.Activar_Trazabilidad Then

            ' Loads the lot movements already stored for fechaMovimiento, so units add to existing
            ' rows instead of duplicating them.
            taMovimientosLotes.Fill(v_tbVentas_Movimientos_Stock_Lotes, "*", "Ventas_Movimientos_Stock_Lotes", CapaUtil.zSQL.FechaIgual("Fecha", fechaMovimiento), "", False, True, "")


            ' Reset so the first lot row reads its terminal again, since validadorTerminal may
            ' still hold another terminal from the line loop.
            terminal_actual_leido = 0

            For Each rowLote In dsResumen.ResumenVentas_Lotes.Select(sWhereFilter)

                If terminal_actual_leido <> rowLote.Terminal Then
                    validadorTerminal.Leer(rowLote.Terminal)
                    terminal_actual_leido = rowLote.Terminal
                End If

                ' Lots take the terminal's own outgoing warehouse, not the warehouse computed for
                ' lines.
                rowLote.Almacen = validadorTerminal.DatosTerminal.Almacen_Salida

                ' Only the first matching line is checked. A Weblink line switches the lot to the
                ' external-order warehouse when the terminal's value for it is above zero.
                For Each rowLinea In dsResumen.ResumenVentas_Lineas.Select(String.Format("Fecha = {0} AND Terminal = {1} AND Cod_Articulo = {2} AND Linea = {3}", CapaUtil.zSQL.FechaMem(rowLote.Fecha), rowLote.Terminal, rowLote.Cod_Articulo, rowLote.Linea))
                    If rowLinea.Weblink AndAlso validadorTerminal.DatosTerminal.Almacen_Salida_Comandas_Externas > 0 Then
                        rowLote.Almacen = validadorTerminal.DatosTerminal.Almacen_Salida_Comandas_Externas
                    End If
                    Exit For
                Next


                ' Finds or adds the movement row keyed by date, warehouse, article and lot; a new
                ' row starts at 0 units.
                rowMovLote = v_tbVentas_Movimientos_Stock_Lotes.FindByFechaAlmacenArticuloLote(fechaMovimiento, rowLote.Almacen, rowLote.Cod_Articulo, rowLote.Lote)

                If rowMovLote Is Nothing Then
                    rowMovLote = v_tbVentas_Movimientos_Stock_Lotes.AddVentas_Movimientos_Stock_LotesRow(fechaMovimiento, rowLote.Almacen, rowLote.Cod_Articulo, rowLote.Lote, 0D)
                End If
                ' Posting adds pending units to the movement and a negative lot stock line, while
                ' undoing subtracts all units and adds a positive one. For example, posting 3
                ' pending units adds 3 and a lot line of -3.
                If tipoActualizacion = 1 Then
                    rowMovLote.Uds += rowLote.Uds_Pendientes
                    LotesStock.AddStockLotes_LineasRow(rowLote.Cod_Articulo, rowLote.Lote, rowLote.Almacen, -(rowLote.Uds_Pendientes))
                Else
                    rowMovLote.Uds -= rowLote.Uds
                    LotesStock.AddStockLotes_LineasRow(rowLote.Cod_Articulo, rowLote.Lote, rowLote.Almacen, rowLote.Uds)
                End If

            Next

            ' Lot movements are saved before the stock postings that follow.
            taMovimientosLotes.Update(v_tbVentas_Movimientos_Stock_Lotes)

        End If


        ' All stock, lot and TyC stock changes collected above go to PostStockMovements together,
        ' as sales movements dated fechaMovimiento.
        PostStockMovements(dtStock, MovementKind.Venta, fechaMovimiento, LotesStock, v_tbStockLineas_Tyc_TabTyc)

        ' TyC sales movements are always collected but saved only when this feature is enabled.
        If AppConfiguration.IsPackageFeatureEnabled() Then

            SaveTyCMovements(v_tbVentas_Movimientos_Stock_TyC)

        End If


        ' Headers are stamped with today's date, not with the movement date.
        Fecha_Actualizar = Date.Today


        ' Every loaded header gets Actualizado_Todo True after a post and False after an undo.
        For Each rowCabecera In dsResumen.ResumenVentas_Cabecera.Select

            If tipoActualizacion = 1 Then
                rowCabecera.Fecha_Ultima_Actualizacion = Fecha_Actualizar
                rowCabecera.Actualizado_Todo = True
            Else
                rowCabecera.Fecha_Ultima_Desactualizacion = Fecha_Actualizar
                rowCabecera.Actualizado_Todo = False
            End If

        Next

        'Actualizar Pendientes
        For Each rowLinea In dsResumen.ResumenVentas_Lineas.Select
            ' Must run after the movements are built, because AddLineMovement and
            ' AddSublineMovement read Uds_Pendientes when posting. Posting clears pending units;
            ' undoing restores them to the full units so a later post moves everything again.
            If tipoActualizacion = 1 Then
                rowLinea.Uds_Pendientes = 0
            Else
                rowLinea.Uds_Pendientes = rowLinea.Uds
            End If
        Next
        For Each rowSublinea In dsResumen.ResumenVentas_Sublineas.Select
            If tipoActualizacion = 1 Then
                rowSublinea.Uds_Pendientes = 0
            Else
                rowSublinea.Uds_Pendientes = rowSublinea.Uds
            End If
        Next
        For Each rowLote In dsResumen.ResumenVentas_Lotes.Select
            If tipoActualizacion = 1 Then
                rowLote.Uds_Pendientes = 0
            Else
                rowLote.Uds_Pendientes = rowLote.Uds
            End If
        Next

        ' Writes back all four summary tables with the costs, warehouses, units and flags set
        ' above.
        taCabecera.Update(dsResumen.ResumenVentas_Cabecera, "*", "ResumenVentas_Cabecera")
        taLineas.Update(dsResumen.ResumenVentas_Lineas, "*", "ResumenVentas_Lineas")
        taSublineas.Update(dsResumen.ResumenVentas_Sublineas, "*", "ResumenVentas_Sublineas")
        taLotes.Update(dsResumen.ResumenVentas_Lotes, "*", "ResumenVentas_Lotes")


    End Sub

    ''' <summary>
    ''' Reads the article and its unit costs for the outgoing warehouse: PMC and UPC of the article
    ''' (cost mode 1) or of its stock line in that warehouse (cost mode 2), or the manual cost when
    ''' the article uses one in sales. The two factors come from the first line of its recipe over
    ''' Uds_Escandalladas: a fixed part scales the units sold (unitFactor), a variable part scales
    ''' the stock units and cost (purchaseFactor); both are 1 otherwise. False when the article
    ''' cannot be read.
    ''' </summary>
    Private Shared Function ReadArticleCosts(ByVal article As ArticuloMantenimiento, ByVal costMode As Integer, ByVal articleCode As Decimal, ByVal warehouse As Decimal,
                                             ByRef pmc As Decimal, ByRef upc As Decimal, ByRef purchaseFactor As Decimal, ByRef unitFactor As Decimal) As Boolean
        ' Defaults returned when the read fails or no cost source applies: zero costs and neutral
        ' factors.
        pmc = 0
        upc = 0
        purchaseFactor = 1
        unitFactor = 1

        If Not article.Leer(articleCode) Then Return False

        ' A manual cost enabled for sales overrides the cost mode, and UPC takes the same value; a
        ' null Coste_Manual counts as 0.
        If Not article.Article.IsNull("Activar_Coste_Manual_En_Ventas") AndAlso article.Article.Activar_Coste_Manual_En_Ventas Then
            pmc = If(article.Article.IsNull("Coste_Manual"), 0D, article.Article.Coste_Manual)
            upc = pmc
        ElseIf costMode = 2 Then
            Dim stockLines As New CapaDatos.DsArticulos.Articulos_StockDataTable
            Dim adapter As New CapaUtil.zTableAdapter
            ' Parameterised query for the article's stock line in the given warehouse.
            adapter.FillConParametros(stockLines, "*", "Articulos_Stock", "Codigo = @Codigo AND Codigo_Almacen = @Almacen",
                                      New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", articleCode), New SqlClient.SqlParameter("@Almacen", warehouse)}, "Linea", True, True, "")
            ' With no stock line in that warehouse, both costs stay 0.
            If stockLines.Count > 0 Then
                pmc = If(stockLines(0).IsNull("PMC"), 0D, stockLines(0).PMC)
                upc = If(stockLines(0).IsNull("UPC"), 0D, stockLines(0).UPC)
            End If
        Else
            pmc = If(article.Article.IsNull("PMC"), 0D, article.Article.PMC)
            upc = If(article.Article.IsNull("UPC"), 0D, article.Article.UPC)
        End If

        ' Factors apply only when there is a recipe line and Uds_Escandalladas is not zero, which
        ' also avoids a division by zero. Example: first-line Unidades 250 over Uds_Escandalladas
        ' 1000 gives 0.25. This becomes the unit factor with a fixed part, the purchase factor
        ' with a variable part, or both.
        If article.Lin(1).Rows.Count > 0 AndAlso article.Article.Uds_Escandalladas <> 0 Then
            Dim recipeFactor As Decimal = CType(article.Lin(1).Rows(0), CapaDatos.DsArticulos.Articulos_EscandallosRow).Unidades / article.Article.Uds_Escandalladas
            If article.TieneParteFija() Then unitFactor = recipeFactor
            If article.TieneParteVariable() Then purchaseFactor = recipeFactor
        End If

        Return True
    End Function

    ''' <summary>
    ''' Multiplies the two unit columns of a summary line or subline by the factor.
    ''' </summary>
    Private Shared Sub ApplyUnitFactor(ByVal row As DataRow, ByVal unitsColumn As String, ByVal pendingColumn As String, ByVal factor As Decimal)
        ' Example: Uds 3 and pending 3 with factor 0.5 become 1.5 and 1.5. Columns are addressed
        ' by name so lines and sublines can share this.
        row(unitsColumn) = CDec(row(unitsColumn)) * factor
        row(pendingColumn) = CDec(row(pendingColumn)) * factor
    End Sub

    ''' <summary>
    ''' Adds the stock movement of a costed subline: its pending units when posting (sign 1), all
    ''' its units when undoing (sign -1), out of the subline's warehouse.
    ''' </summary>
    Private Shared Sub AddSublineMovement(ByVal stock As CapaDatos_Stocks.DsStock.DTStockDataTable, ByVal subline As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_SublineasRow,
                                          ByVal movementNumber As Integer, ByVal sign As Decimal, ByVal lots As CapaDatos_Stocks.DSTrazabilidad.StockLotes_LineasDataTable)
        ' Posting moves only pending units, while undoing reverses all units. With sign 1, pending
        ' 2 and Total 10 the row gets units 2 and total 10; undoing Uds 5 and Total 25 gives -5
        ' and -25.
        Dim units As Decimal = If(sign > 0, subline.Uds_Pendientes, subline.Uds)
        stock.AddDTStockRow(subline.Fecha, subline.Cod_Articulo_Sublinea, subline.Almacen, 0, 0, 0, sign * units, subline.Precio, 0, sign * subline.Total)
    End Sub

    ''' <summary>
    ''' Adds the stock movement of a costed line, like AddSublineMovement. A size and colour line
    ''' also adds its stock change (negative when posting) to tycStock and its units to the day's
    ''' TyC sales movements (one row per warehouse, article and D1..D3).
    ''' </summary>
    Private Shared Sub AddLineMovement(ByVal stock As CapaDatos_Stocks.DsStock.DTStockDataTable, ByVal line As CapaDatos_Stocks.DsResumenVentas.ResumenVentas_LineasRow,
                                       ByVal movementNumber As Integer, ByVal sign As Decimal, ByVal lots As CapaDatos_Stocks.DSTrazabilidad.StockLotes_LineasDataTable,
                                       ByVal tycStock As CapaDatos_Stocks.DsTyC.DTStockTyCDataTable, ByVal tycSales As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCDataTable)
        ' Units and totals follow the same rule as AddSublineMovement.
        Dim units As Decimal = If(sign > 0, line.Uds_Pendientes, line.Uds)
        stock.AddDTStockRow(line.Fecha, line.Cod_Articulo, line.Almacen, 0, 0, 0, sign * units, line.Precio, 0, sign * line.Total)

        If line.TyC Then
            ' The TyC stock change carries the opposite sign to the movement, so posting 2 units
            ' records -2.
            tycStock.AddDTStockTyCRow(line.Cod_Articulo, line.Almacen, line.D1, line.D2, line.D3, -sign * units)
            Dim sales As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCRow = Nothing
            ' Matching ignores the date, and if several rows match, the last one is the one
            ' accumulated.
            For Each existing As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCRow In tycSales.Select(String.Format("Almacen = {0} AND Articulo = {1} AND D1 = {2} AND D2 = {3} AND D3 = {4}", line.Almacen, line.Cod_Articulo, line.D1, line.D2, line.D3))
                sales = existing
            Next
            If sales Is Nothing Then
                tycSales.AddVentas_Movimientos_Stock_TyCRow(line.Fecha, line.Almacen, line.Cod_Articulo, line.D1, line.D2, line.D3, sign * units)
            Else
                sales.Uds += sign * units
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the collected TyC sales movements to the stored ones of the same date, warehouse,
    ''' article and D1..D3, creating those that do not exist yet.
    ''' </summary>
    Private Shared Sub SaveTyCMovements(ByVal movements As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCDataTable)
        Dim adapter As New CapaUtil.zTableAdapter
        ' Each movement is read, merged and saved on its own, with one query and one update per
        ' row.
        For Each movement As CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCRow In movements.Select
            Dim stored As New CapaDatos_Stocks.DsResumenVentas.Ventas_Movimientos_Stock_TyCDataTable
            adapter.FillConParametros(stored, "*", "Ventas_Movimientos_Stock_TyC", "Fecha = @Fecha AND Almacen = @Almacen AND Articulo = @Articulo AND D1 = @D1 AND D2 = @D2 AND D3 = @D3",
                                      New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Fecha", movement.Fecha), New SqlClient.SqlParameter("@Almacen", movement.Almacen),
                                      New SqlClient.SqlParameter("@Articulo", movement.Articulo), New SqlClient.SqlParameter("@D1", movement.D1),
                                      New SqlClient.SqlParameter("@D2", movement.D2), New SqlClient.SqlParameter("@D3", movement.D3)}, "", True, True, "")
            If stored.Count = 0 Then
                stored.AddVentas_Movimientos_Stock_TyCRow(movement.Fecha, movement.Almacen, movement.Articulo, movement.D1, movement.D2, movement.D3, movement.Uds)
            Else
                ' A null stored Uds counts as 0 before the movement's units are added.
                stored(0).Uds = If(stored(0).IsUdsNull, 0D, stored(0).Uds) + movement.Uds
            End If
            adapter.Update(stored)
        Next
    End Sub

    ''' <summary>
    ''' The factor by which posting a sale of this article scales its units into stock units: the
    ''' variable part of its recipe (first line's units over Uds_Escandalladas), 1 for any other
    ''' article or one that cannot be read.
    ''' </summary>
    Public Shared Function GetUnitCost(ByVal articleCode As String) As Decimal
        Dim article As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        Dim pmc, upc, purchaseFactor, unitFactor As Decimal
        Dim code As Decimal
        ' A non-numeric code gives 1, and so does an article that cannot be read.
        If Not Decimal.TryParse(articleCode, code) Then Return 1
        ' Cost mode 1 with warehouse 0 is enough here, because only the factors are returned and
        ' they do not depend on the warehouse.
        If Not ReadArticleCosts(article, 1, code, 0, pmc, upc, purchaseFactor, unitFactor) Then Return 1
        Return purchaseFactor
    End Function

    ''' <summary>
    ''' The units a stored summary row was sold with: its posted part was scaled by the factor when
    ''' posted, its pending part was not. For example, Uds 6 with 2 pending and factor 2 gives 4.
    ''' </summary>
    Public Shared Function SplitUnits(ByVal units As Decimal, ByVal pendingUnits As Decimal, ByVal factor As Decimal) As Decimal
        ' A zero factor returns the units unchanged instead of dividing by zero.
        If factor = 0 Then Return units
        Return (units - pendingUnits) / factor + pendingUnits
    End Function

    ''' <summary>
    ''' The stored units of a row sold with soldUnits of which pendingUnits are still to post: the
    ''' inverse of SplitUnits.
    ''' </summary>
    Public Shared Function MergeUnits(ByVal soldUnits As Decimal, ByVal pendingUnits As Decimal, ByVal factor As Decimal) As Decimal
        ' Example: 4 sold with 2 pending and factor 2 give (4 - 2) * 2 + 2 = 6, reversing the
        ' SplitUnits example.
        Return (soldUnits - pendingUnits) * factor + pendingUnits
    End Function

    ''' <summary>
    ''' Posts (updateType 1) or undoes the sales summaries of terminals terminalFrom..terminalTo
    ''' for each day from dateFrom to dateTo. Returns "" or the first error text.
    ''' </summary>
    Public Shared Function RecalculateStock2(ByVal dateFrom As Date, ByVal dateTo As Date, ByVal terminalFrom As Decimal, ByVal terminalTo As Decimal,
                                             ByVal updateType As Integer, ByVal showCostErrors As Boolean) As String
        Dim adapter As New CapaUtil.zTableAdapter
        ' .Date drops any time part so both ends of the range count as whole days.
        Dim day As Date = dateFrom.Date
        Try
            While day <= dateTo.Date
                ' A fresh dataset per day keeps each day's rows out of the other days' postings.
                Dim summary As New CapaDatos_Stocks.DsResumenVentas
                Dim filter As String = "Fecha = @Fecha AND Terminal >= @TerminalDesde AND Terminal <= @TerminalHasta"
                ' The same date and terminal-range filter loads headers, lines, sublines and lots.
                For Each table As DataTable In New DataTable() {summary.ResumenVentas_Cabecera, summary.ResumenVentas_Lineas, summary.ResumenVentas_Sublineas, summary.ResumenVentas_Lotes}
                    adapter.FillConParametros(table, "*", table.TableName, filter, New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Fecha", day),
                                              New SqlClient.SqlParameter("@TerminalDesde", terminalFrom), New SqlClient.SqlParameter("@TerminalHasta", terminalTo)}, "", False, True, "")
                Next
                ' Checked after all four fills: an error stops before this day is applied, but
                ' days already applied stay applied.
                If adapter.ErrorDescripcion <> "" Then Return adapter.ErrorDescripcion
                ' Days without lines are skipped, so their headers are not stamped.
                If summary.ResumenVentas_Lineas.Count > 0 Then ApplySalesSummary(summary, updateType, day, showCostErrors)
                day = day.AddDays(1)
            End While
        Catch ex As Exception
            ' Any exception ends the range and returns its message, leaving earlier days applied.
            Return ex.Message
        End Try
        Return ""
    End Function

End Class
