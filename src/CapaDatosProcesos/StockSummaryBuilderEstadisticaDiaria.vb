' Books a batch of stock movement rows into per-warehouse article stock inside one transaction.
' Each input row whose article can be read and is inventoriable or escandallado is first turned
' into a breakdown table (DTDesglose) according to the movement kind. Transfers give two rows,
' Salida can expand through two levels of escandallo lines, and the other kinds give one row. Each
' breakdown row then loads or creates its Articulos_Stock line, updates counters, Stock_Actual and
' PMC, and for Compra and CIERRE_CAJA also the article-level record read through Art_TyC. Lot and
' TyC changes are saved only after all rows, and any error text is returned before the transaction
' is completed.
Imports CapaDatos
Imports CapaDatos.DsArticulos
Imports CapaUtil
Imports CapaDatos_Stocks
Imports CapaDatos_Stocks.DsStock
Imports CapaDatos_Stocks.DSTrazabilidad

Partial Public Class StockSummaryBuilder

    Public Event StockChanged As ReplenishmentHandler

    ''' <summary>
    ''' Returns "" on success, or the first error text met, which ends the call at once.
    ''' DtStock_AntesLotes, when given, also collects the negative lot rows that Salida adds through
    ''' TakeFromLots, and the whole table is saved by SaveLotStock at the end. DtStockTyC_Antes is
    ''' only passed on to SaveTyCStock.
    ''' </summary>
    Public Shared Function PostStockMovements(ByVal DT As DTStockDataTable, ByVal Tipo_Proceso As MovementKind, ByVal FechaTemp As Date, Optional ByVal DtStock_AntesLotes As CapaDatos_Stocks.DSTrazabilidad.StockLotes_LineasDataTable = Nothing, Optional ByVal DtStockTyC_Antes As CapaDatos_Stocks.DsTyC.DTStockTyCDataTable = Nothing) As String

        ' Only the Salida branch reads this flag, and it resets it to True for each row before
        ' deciding.
        Dim DtRow_ActualizarStock As Boolean = True

        Dim Lin_Escandallo As Boolean
        Dim Lin_EscandalloHijo As Boolean
        ' These two flags are set again for each child or grandchild line before they are tested,
        ' so a value left from an earlier line never carries over.
        Dim Lin_EscandalloHijo_Escandallo As Boolean = True
        Dim Lin_EscandalloHijo_EscandalloHijo As Boolean = True

        Dim LineasAct As Articulos_EscandallosRow
        Dim LineasH As Articulos_EscandallosRow
        Dim LineasHH As Articulos_EscandallosRow

        Dim CodArticulo As Decimal

        Dim DtRow As DTStockRow

        ' Art reads the input article, Art_Aux a line of its escandallo and Art_Aux2 a line of
        ' that line. Each is reused across iterations, and each Leer call replaces the article it
        ' holds.
        Dim Art As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        Dim Art_Aux As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        Dim Art_Aux2 As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)

        ' Art_TyC is built with a different flag set from the three readers above and is used only
        ' for the article-level purchase amounts and PMC in Compra and CIERRE_CAJA.
        Dim Art_TyC As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)

        'Stocks
        Dim Stock_Uds_Compras_After As Decimal
        ' Despite its name, every branch of the stock step uses this as the new Stock_Actual
        ' before assigning it.
        Dim Stock_Uds_Compras_Before As Decimal
        Dim Stock_Uds_Ventas_After As Decimal
        Dim Uds_ES_IN As Decimal
        Dim Uds_ES_OUT As Decimal
        Dim Uds_FB_IN As Decimal
        Dim Uds_FB_OUT As Decimal
        Dim Uds_TR_IN As Decimal
        Dim Uds_TR_OUT As Decimal
        Dim Uds_Nuevo_Ini As Decimal

        ' A new table is created for each input row, so the stock step below only sees the rows
        ' derived from that one input row.
        Dim Estadistica_Diaria As DTDesgloseDataTable

        ' i is not reset per input row, so Numero keeps increasing across the whole batch. Two
        ' transfers give Numero 1, 2, 3, 4.
        Dim i As Integer = 0

        Dim Estadistica_DiariaRow As DTDesgloseRow

        'TyC
        Dim ImporteCompra As Decimal
        Dim UdsCompra As Decimal
        Dim PMC As Decimal

        Dim DtImportes_Compras As Decimal
        Dim DtUds_Compras As Decimal
        Dim Importe_PMC As Decimal
        Dim PMC_Traspaso As Decimal

        Dim Art_Stock_DT As Articulos_StockDataTable
        Dim Art_StockRow As Articulos_StockRow
        Dim Condicion As String = ""

        ' Roles in the escandallo arithmetic: Aux is the input units, Aux2 the parent line units,
        ' Aux3 the parent Uds_Escandalladas, Aux4 the child line units, Aux5 the child
        ' Uds_Escandalladas, Aux7 and Aux8 the grandchild first line units and Uds_Escandalladas.
        ' Aux6 is the result.
        Dim Decimal_Aux As Decimal
        Dim Decimal_Aux2 As Decimal
        Dim Decimal_Aux3 As Decimal
        Dim Decimal_Aux4 As Decimal
        Dim Decimal_Aux5 As Decimal
        Dim Decimal_Aux6 As Decimal
        Dim Decimal_Aux7 As Decimal
        Dim Decimal_Aux8 As Decimal

        ' One adapter serves every stock read and write in the loop, and its ErrorDescripcion is
        ' checked after each Update.
        Dim taSA As New CapaUtil.zTableAdapter
        Dim resultado_ As String

        ' Complete is called only at the very end, so every early Return leaves the Using block
        ' with the transaction not completed.
        Using Transaction As zTransaction = zTransactionManager.NewTransaction(zTransactionManager.TipoTransaccion.Nueva_o_Existente)

            ' inicio el bucle para cada unidad producto / almacen
            For Each DtRow In DT.Select()

                CodArticulo = DtRow.CodArticulo

                ' An input row whose article cannot be read is skipped without an error.
                If Art.Leer(CodArticulo) Then

                    ' The condition comes down to inventoriable or escandallado. A
                    ' non-inventoriable article without escandallo gets no breakdown rows and
                    ' touches no stock.
                    If (Art.Article.Es_Inventariable) Or (Not Art.Article.Es_Inventariable And Art.Article.Es_Escandallado) Then

                        Estadistica_Diaria = New DTDesgloseDataTable

                        'si el articulo es inventariable

                        Select Case Tipo_Proceso

                            ' TIPO 1 CUANDO EN EL PROCESO NO ME IMPORTA EL ALMACEN YA QUE EL PROCESO TIENE LUGAR EN UN SOLO PUNTO DE VENTA
                            Case MovementKind.Compra
                                ' Purchase: one entry row. UdsRegalo is filled from
                                ' DtRow.Almacen2, and the stock step adds it to the bought units.
                                ' Total feeds the purchase amounts and the PMC. ES 0 is not read
                                ' by the Compra stock branch.
                                i = i + 1
                                Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                '' columnas generales
                                Estadistica_DiariaRow.Numero = i
                                Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                Estadistica_DiariaRow.UdsRegalo = DtRow.Almacen2

                                Estadistica_DiariaRow.Precio = DtRow.Precio
                                Estadistica_DiariaRow.Dto = DtRow.Dto
                                Estadistica_DiariaRow.Total = DtRow.Total

                                Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                Estadistica_DiariaRow.IndiceCoeficiente = DtRow.IndiceCoeficiente

                                Estadistica_DiariaRow.Fecha = DtRow.Fecha

                                Estadistica_DiariaRow.ES = 0

                                Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                            '' TIPO 3 REGULARIZACIONES TAMBIEN PUEDEN SER TIPO 6 FABRICACION
                            Case MovementKind.Ajuste

                                ' Adjustment: UdsTotales is always the units as booked, and ES
                                ' picks the In (1) or Out (2) counter.
                                i = i + 1
                                Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow

                                Estadistica_DiariaRow.Numero = i
                                Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                Estadistica_DiariaRow.Almacen = DtRow.Almacen

                                ' With TipoSI 0 the sign of Uds decides the direction: Uds 5 gives
                                ' UdsTotales 5 with ES 1, and Uds -5 gives 5 with ES 2. Any other
                                ' TipoSI reverses the sign of UdsTotales in both directions, so
                                ' Uds 5 gives -5 with ES 2 and Uds -5 gives -5 with ES 1.
                                If DtRow.TipoSI = 0 Then

                                    If DtRow.Uds >= 0 Then

                                        Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                        Estadistica_DiariaRow.ES = 1
                                    Else

                                        Estadistica_DiariaRow.UdsTotales = -DtRow.Uds
                                        Estadistica_DiariaRow.ES = 2
                                    End If
                                Else

                                    If DtRow.Uds >= 0 Then

                                        Estadistica_DiariaRow.UdsTotales = -DtRow.Uds
                                        Estadistica_DiariaRow.ES = 2
                                    Else

                                        Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                        Estadistica_DiariaRow.ES = 1
                                    End If

                                End If
                                Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                            Case MovementKind.Traspaso

                                ' Transfer: two rows with the same units. The first leaves Almacen
                                ' (ES 2), the second enters Almacen2 (ES 1). The stock step
                                ' handles them in that order.
                                i = i + 1
                                Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow

                                Estadistica_DiariaRow.Numero = i
                                Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                ' SALIDA DE PRODUCTOS
                                Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                Estadistica_DiariaRow.ES = 2
                                Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)


                                'ENTRADA DE PRODUCTOS
                                i = i + 1
                                Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow

                                Estadistica_DiariaRow.Numero = i
                                Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                ' The entry row is booked against the destination warehouse taken
                                ' from Almacen2.
                                Estadistica_DiariaRow.Almacen = DtRow.Almacen2

                                ' EN AL ALMACEN QUE SE ENVIA GUARDO DE DONDE PROVIENE
                                Estadistica_DiariaRow.UdsRegalo = DtRow.Almacen

                                Estadistica_DiariaRow.ES = 1
                                Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                            Case MovementKind.Salida

                                ' Salida handles escandallo articles. TieneEscandallo and
                                ' TieneParteVariable decide whether the article itself is booked
                                ' or its lines are.
                                Lin_Escandallo = Art.TieneEscandallo()
                                Lin_EscandalloHijo = Art.TieneParteVariable()

                                DtRow_ActualizarStock = True

                                ' An article with escandallo or a variable part but no lines in
                                ' Lin(1) gets no breakdown row, so nothing is booked for it.
                                If Lin_EscandalloHijo OrElse Lin_Escandallo Then

                                    If Art.Lin(1).Rows.Count = 0 Then DtRow_ActualizarStock = False

                                End If
                                If DtRow_ActualizarStock Then
                                    ' The article's lines are exploded only when it has an
                                    ' escandallo, no variable part and is not inventoriable. Every
                                    ' other case books the input article itself, either directly
                                    ' or scaled by its variable part.
                                    If ((Not Lin_Escandallo) Or (Lin_EscandalloHijo) Or (Lin_Escandallo And Art.Article.Es_Inventariable)) Then

                                        If (Not Lin_EscandalloHijo) Then

                                            ' Plain case: the input units are booked as they are
                                            ' against the input article and warehouse.
                                            i = i + 1
                                            Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                            '' columnas generales
                                            Estadistica_DiariaRow.Numero = i
                                            Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                            Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                            Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                            Estadistica_DiariaRow.Fecha = DtRow.Fecha
                                            Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                                        Else
                                            ' Variable part: the units are scaled by the first
                                            ' line, Uds × line Unidades / Uds_Escandalladas. They
                                            ' stay booked under the input article code, not the
                                            ' line's article.
                                            i = i + 1
                                            Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                            LineasAct = Art.Lin(1).Rows(0)

                                            Decimal_Aux = DtRow.Uds
                                            Decimal_Aux2 = LineasAct.Unidades
                                            Decimal_Aux3 = Art.Article.Uds_Escandalladas

                                            ' Example: 3 units with a line of 2 and
                                            ' Uds_Escandalladas 6 gives 3×2/6 = 1, then rounded by
                                            ' FUdsAlmacen. A zero Uds_Escandalladas books 0 units
                                            ' instead of dividing.
                                            If Decimal_Aux3 <> 0 Then Decimal_Aux6 = (Decimal_Aux * Decimal_Aux2) / Decimal_Aux3 Else Decimal_Aux6 = 0

                                            Estadistica_DiariaRow.Numero = i
                                            Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                            Estadistica_DiariaRow.UdsTotales = zDecimales.FUdsAlmacen(Decimal_Aux6)
                                            Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                            Estadistica_DiariaRow.Fecha = DtRow.Fecha
                                            Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                                        End If

                                    Else

                                        ' Explodes the parent into its escandallo lines. A line
                                        ' whose article cannot be read is skipped.
                                        For Each LineasH In Art.Lin(1).Select

                                            If Art_Aux.Leer(LineasH.Articulo) Then

                                                ' compruebo si tiene lineas el escandallo hijo, y si las tiene cuales son
                                                Lin_EscandalloHijo_Escandallo = True
                                                ' A child that has an escandallo with no lines is
                                                ' skipped entirely.
                                                If Art_Aux.TieneEscandallo() AndAlso Art_Aux.Lin(1).Rows.Count = 0 Then Lin_EscandalloHijo_Escandallo = False

                                                If Lin_EscandalloHijo_Escandallo Then

                                                    '' si el escandalloHijo tiene escanadallo ( y por lo tanto estructura )
                                                    If Art_Aux.TieneEscandallo() And Not Art_Aux.TieneParteVariable() And Not Art_Aux.Article.Es_Inventariable Then

                                                        For Each LineasHH In Art_Aux.Lin(1).Select

                                                            If Art_Aux2.Leer(LineasHH.Articulo) Then

                                                                Lin_EscandalloHijo_EscandalloHijo = True

                                                                ' A grandchild that has an escandallo with no lines
                                                                ' is skipped, and its siblings are still booked.
                                                                If Art_Aux2.TieneEscandallo() AndAlso Art_Aux2.Lin(1).Rows.Count = 0 Then Lin_EscandalloHijo_EscandalloHijo = False

                                                                If Lin_EscandalloHijo_EscandalloHijo Then

                                                                    i = i + 1
                                                                    Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                                                    Estadistica_DiariaRow.Numero = i
                                                                    ' Booked under the grandchild's article code, in the
                                                                    ' input row's warehouse and date.
                                                                    Estadistica_DiariaRow.CodArticulo = LineasHH.Articulo

                                                                    '*************
                                                                    Decimal_Aux = DtRow.Uds
                                                                    Decimal_Aux2 = LineasH.Unidades
                                                                    Decimal_Aux3 = Art.Article.Uds_Escandalladas
                                                                    Decimal_Aux4 = LineasHH.Unidades
                                                                    Decimal_Aux5 = Art_Aux.Article.Uds_Escandalladas

                                                                    If Not Art_Aux2.TieneParteFija() Then
                                                                        If Decimal_Aux3 <> 0 And Decimal_Aux5 <> 0 Then Decimal_Aux6 = (Decimal_Aux * Decimal_Aux2 * Decimal_Aux4) / (Decimal_Aux3 * Decimal_Aux5) Else Decimal_Aux6 = 0
                                                                    Else
                                                                        Decimal_Aux7 = CType(Art_Aux2.Lin(1).Rows(0), DsArticulos.Articulos_EscandallosRow).Unidades
                                                                        Decimal_Aux8 = Art_Aux2.Article.Uds_Escandalladas
                                                                        If Decimal_Aux3 <> 0 And Decimal_Aux5 <> 0 And Decimal_Aux8 <> 0 Then Decimal_Aux6 = (Decimal_Aux * Decimal_Aux2 * Decimal_Aux4 * Decimal_Aux7) / (Decimal_Aux3 * Decimal_Aux5 * Decimal_Aux8) Else Decimal_Aux6 = 0
                                                                    End If
                                                                    '*************

                                                                    Estadistica_DiariaRow.UdsTotales = zDecimales.FUdsAlmacen(Decimal_Aux6)
                                                                    Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                                                    Estadistica_DiariaRow.Fecha = DtRow.Fecha
                                                                    Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                                                                End If
                                                            End If
                                                        Next

                                                    Else
                                                        ' solo tiene escandallo

                                                        i = i + 1
                                                        Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                                        Estadistica_DiariaRow.Numero = i
                                                        ' Booked under the child's article code. The
                                                        ' grandchildren are not reached on this path.
                                                        Estadistica_DiariaRow.CodArticulo = LineasH.Articulo
                                                        Decimal_Aux = DtRow.Uds
                                                        Decimal_Aux2 = LineasH.Unidades
                                                        Decimal_Aux3 = Art.Article.Uds_Escandalladas

                                                        If Not Art_Aux.TieneParteFija() Then
                                                            If Decimal_Aux3 <> 0 Then Decimal_Aux6 = (Decimal_Aux * Decimal_Aux2) / Decimal_Aux3 Else Decimal_Aux6 = 0
                                                        Else

                                                            ' LineasHH is reused here to hold the child's first
                                                            ' line, which supplies the fixed-part factor.
                                                            LineasHH = Art_Aux.Lin(1).Rows(0)

                                                            Decimal_Aux4 = LineasHH.Unidades
                                                            Decimal_Aux5 = Art_Aux.Article.Uds_Escandalladas

                                                            If Decimal_Aux3 <> 0 And Decimal_Aux5 <> 0 Then Decimal_Aux6 = (Decimal_Aux * Decimal_Aux2 * Decimal_Aux4) / (Decimal_Aux3 * Decimal_Aux5) Else Decimal_Aux6 = 0

                                                        End If

                                                        Estadistica_DiariaRow.UdsTotales = zDecimales.FUdsAlmacen(Decimal_Aux6)
                                                        Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                                        Estadistica_DiariaRow.Fecha = DtRow.Fecha
                                                        Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                                                    End If
                                                End If
                                            End If
                                        Next

                                    End If
                                End If

                            '*******************************VENTA********************************
                            Case MovementKind.Venta
                                ' Sale: only inventoriable articles are booked. An escandallado
                                ' but non-inventoriable article passes the filter above yet gets
                                ' no row here.
                                If Art.Article.Es_Inventariable Then

                                    i = i + 1
                                    Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                    '' columnas generales
                                    Estadistica_DiariaRow.Numero = i
                                    Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo

                                    Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                    Estadistica_DiariaRow.Almacen = DtRow.Almacen
                                    Estadistica_DiariaRow.Fecha = DtRow.Fecha
                                    Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)

                                End If

                            Case MovementKind.CIERRE_CAJA

                                ' Closing: TipoSI is copied so the stock step can choose how the
                                ' initial units are set, and Total feeds the initial amount.
                                i = i + 1
                                Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                '' columnas generales
                                Estadistica_DiariaRow.Numero = i
                                Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo
                                Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                Estadistica_DiariaRow.Precio = DtRow.Precio
                                Estadistica_DiariaRow.Total = DtRow.Total
                                Estadistica_DiariaRow.Almacen = DtRow.Almacen


                                Estadistica_DiariaRow.Fecha = DtRow.Fecha
                                Estadistica_DiariaRow.TipoSI = DtRow.TipoSI
                                Estadistica_DiariaRow.ES = 0
                                Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)


                            ' Manufacturing: TipoSI 1 is an entry and TipoSI 2 an exit whose units
                            ' are negated. An exit given as Uds -4 becomes UdsTotales 4 and later
                            ' lowers Stock_Actual by 4.
                            Case MovementKind.FABRICACION
                                i = i + 1
                                Estadistica_DiariaRow = Estadistica_Diaria.NewDTDesgloseRow
                                Estadistica_DiariaRow.Numero = i
                                Estadistica_DiariaRow.CodArticulo = DtRow.CodArticulo
                                Estadistica_DiariaRow.Almacen = DtRow.Almacen

                                If DtRow.TipoSI = 1 Then
                                    Estadistica_DiariaRow.UdsTotales = DtRow.Uds
                                    Estadistica_DiariaRow.ES = 1
                                End If
                                If DtRow.TipoSI = 2 Then
                                    Estadistica_DiariaRow.UdsTotales = -DtRow.Uds
                                    Estadistica_DiariaRow.ES = 2
                                End If
                                Estadistica_Diaria.AddDTDesgloseRow(Estadistica_DiariaRow)


                        End Select
                        '' con la estadistica diaria para el articulo y almacen, pasamos a actualizar el stock de
                        '' cada almacen

                        For Each Estadistica_DiariaRow In Estadistica_Diaria

                            ' inicio las unidades que compone el stock con valor 0 por defecto
                            Uds_Nuevo_Ini = 0
                            ' All working totals go back to 0 for each breakdown row, so no value
                            ' from the previous row leaks into the new one.
                            Stock_Uds_Compras_After = 0
                            Uds_TR_IN = 0
                            Uds_TR_OUT = 0
                            Uds_ES_IN = 0
                            Uds_ES_OUT = 0
                            Stock_Uds_Ventas_After = 0
                            Uds_FB_IN = 0
                            Uds_FB_OUT = 0
                            Stock_Uds_Compras_Before = 0

                            Art_Stock_DT = New Articulos_StockDataTable
                            ' Selects the single stock line of this article in this warehouse,
                            ' which may be the destination warehouse for a transfer entry.
                            Condicion = "Codigo = " & Estadistica_DiariaRow.CodArticulo.ToString & " AND Codigo_Almacen = " & Estadistica_DiariaRow.Almacen.ToString
                            taSA.Fill(Art_Stock_DT, "*", "Articulos_Stock", Condicion, "", False, True, "")
                            ' When no line exists, NuevaLineaStock adds one to the table, so the
                            ' Update at the end of the loop inserts it rather than updating.
                            If Art_Stock_DT.Count = 0 Then
                                Art_StockRow = ArticuloMantenimiento.NuevaLineaStock(Art_Stock_DT, Estadistica_DiariaRow.CodArticulo, Estadistica_DiariaRow.Almacen)
                            Else
                                Art_StockRow = Art_Stock_DT.Rows(0)
                            End If

                            Select Case Tipo_Proceso
                                Case MovementKind.Compra
                                    ' Units and UdsRegalo raise both Uds_Compras and Stock_Actual.
                                    ' Example: 10 bought plus 2 gift on a stock of 5 gives
                                    ' Stock_Actual 17.
                                    Stock_Uds_Compras_After = Art_StockRow.Uds_Compras + Estadistica_DiariaRow.UdsTotales + Estadistica_DiariaRow.UdsRegalo
                                    Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual + Estadistica_DiariaRow.UdsTotales + Estadistica_DiariaRow.UdsRegalo
                                    Art_StockRow.Uds_Compras = Stock_Uds_Compras_After
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before
                                    ' Article-level PMC is (Importe_Inicial + Importe_Compra +
                                    ' Total) / (Uds_Iniciales + Uds_Compra + units + gift).
                                    ' Example: (100 + 0 + 50) / (10 + 0 + 5) = 10. It is 0 when
                                    ' the unit sum is 0.
                                    If Art_TyC.Leer(Estadistica_DiariaRow.CodArticulo) Then

                                        ImporteCompra = Art_TyC.Article.Importe_Inicial + Art_TyC.Article.Importe_Compra + Estadistica_DiariaRow.Total 'SIN COSTE DE PORTES
                                        UdsCompra = Art_TyC.Article.Uds_Iniciales + Art_TyC.Article.Uds_Compra + Estadistica_DiariaRow.UdsTotales + Estadistica_DiariaRow.UdsRegalo
                                        If UdsCompra = 0 Then PMC = 0 Else PMC = ImporteCompra / UdsCompra
                                        Art_TyC.Article.Uds_Compra = Art_TyC.Article.Uds_Compra + Estadistica_DiariaRow.UdsTotales + Estadistica_DiariaRow.UdsRegalo
                                        Art_TyC.Article.Importe_Compra = zDecimales.FPrecioParaTotal(Art_TyC.Article.Importe_Compra + Estadistica_DiariaRow.Total)
                                        Art_TyC.Article.PMC = zDecimales.FPrecioAlmacen(PMC)
                                        ' A failed save returns the translated message with the
                                        ' article code at once, before this stock line is written.
                                        If Not Art_TyC.Grabar(False, True, True, True) Then
                                            Return String.Format(Traducs.Traducs.Traduc(8724), Estadistica_DiariaRow.CodArticulo, Art_TyC.CadenaExcepcion)
                                        End If

                                        ' Order matters here. Uds_Compras was already raised
                                        ' above, so the new units are in DtUds_Compras, while
                                        ' Importe_Compras is raised only below, so Total is added
                                        ' by hand. Regularization and manufacturing units are not
                                        ' part of this average.
                                        DtImportes_Compras = Art_StockRow.Importe_Inicial + Art_StockRow.Importe_Compras +
                                                      Art_StockRow.Importe_Traspasos +
                                                      Estadistica_DiariaRow.Total
                                        DtUds_Compras = Art_StockRow.Uds_Iniciales + Art_StockRow.Uds_Compras +
                                                       Art_StockRow.Uds_Traspaso_In
                                        If DtUds_Compras = 0 Then Importe_PMC = 0 Else Importe_PMC = DtImportes_Compras / DtUds_Compras


                                        Art_StockRow.Importe_Compras = Art_StockRow.Importe_Compras + Estadistica_DiariaRow.Total
                                        Art_StockRow.PMC = zDecimales.FPrecioAlmacen(Importe_PMC)
                                    End If
                                Case MovementKind.Ajuste
                                    ' ES 1 adds to Uds_Regularizacion_In and to stock. Any other
                                    ' ES adds to Uds_Regularizacion_Out and subtracts from stock,
                                    ' whatever the sign of UdsTotales.
                                    If Estadistica_DiariaRow.ES = 1 Then
                                        Uds_ES_IN = Art_StockRow.Uds_Regularizacion_In + Estadistica_DiariaRow.UdsTotales
                                        Art_StockRow.Uds_Regularizacion_In = Uds_ES_IN
                                        Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual + Estadistica_DiariaRow.UdsTotales
                                    Else
                                        Uds_ES_OUT = Art_StockRow.Uds_Regularizacion_Out + Estadistica_DiariaRow.UdsTotales
                                        Art_StockRow.Uds_Regularizacion_Out = Uds_ES_OUT
                                        Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual - Estadistica_DiariaRow.UdsTotales
                                    End If
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before

                                Case MovementKind.FABRICACION

                                    ' Same pattern as adjustments, on the manufacturing counters.
                                    ' ES 1 raises stock and any other value lowers it by
                                    ' UdsTotales.
                                    If Estadistica_DiariaRow.ES = 1 Then
                                        Uds_FB_IN = Art_StockRow.Uds_Fabricacion_In + Estadistica_DiariaRow.UdsTotales
                                        Art_StockRow.Uds_Fabricacion_In = Uds_FB_IN
                                        Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual + Estadistica_DiariaRow.UdsTotales
                                    Else
                                        Uds_FB_OUT = Art_StockRow.Uds_Fabricacion_Out + Estadistica_DiariaRow.UdsTotales
                                        Art_StockRow.Uds_Fabricacion_Out = Uds_FB_OUT
                                        Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual - Estadistica_DiariaRow.UdsTotales
                                    End If
                                    'CUANDO ES FABRICACION
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before

                                Case MovementKind.Traspaso

                                    If Estadistica_DiariaRow.ES = 1 Then 'Traspaso

                                        ' Entry side: the destination counters and stock grow, and
                                        ' the amount is valued at the PMC read for the source
                                        ' warehouse.
                                        Uds_TR_IN = Art_StockRow.Uds_Traspaso_In + Estadistica_DiariaRow.UdsTotales
                                        Art_StockRow.Uds_Traspaso_In = Uds_TR_IN
                                        Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual + Estadistica_DiariaRow.UdsTotales

                                        ' On the entry row UdsRegalo holds the source warehouse
                                        ' (set at 189), not units. That is why it is passed to
                                        ' WarehouseAverageCost here.
                                        PMC_Traspaso = WarehouseAverageCost(Estadistica_DiariaRow.CodArticulo, Estadistica_DiariaRow.UdsRegalo)
                                        ' The transfer amount is the units times the value from
                                        ' WarehouseAverageCost. Example: 4 units × 2.5 = 10.
                                        Art_StockRow.Importe_Traspasos = Art_StockRow.Importe_Traspasos + (Estadistica_DiariaRow.UdsTotales * PMC_Traspaso) 'acumulo el importe de precio medio por unidad al entrar un traspaso de unos valor

                                        ' Here both Importe_Traspasos and Uds_Traspaso_In already
                                        ' include the transfer, so nothing is added by hand.
                                        ' Example: 100 over 10 units plus a transfer of 10 over 5
                                        ' gives 110/15.
                                        DtImportes_Compras = Art_StockRow.Importe_Inicial + Art_StockRow.Importe_Compras + Art_StockRow.Importe_Traspasos
                                        DtUds_Compras = Art_StockRow.Uds_Iniciales + Art_StockRow.Uds_Compras + Art_StockRow.Uds_Traspaso_In
                                        If DtUds_Compras = 0 Then Importe_PMC = 0 Else Importe_PMC = DtImportes_Compras / DtUds_Compras
                                        Art_StockRow.PMC = zDecimales.FPrecioAlmacen(Importe_PMC)

                                    Else

                                        ' Exit side: only the units change. The source warehouse's
                                        ' PMC is left as it was.
                                        Uds_TR_OUT = Art_StockRow.Uds_Traspaso_Out + Estadistica_DiariaRow.UdsTotales
                                        Art_StockRow.Uds_Traspaso_Out = Uds_TR_OUT
                                        Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual - Estadistica_DiariaRow.UdsTotales
                                    End If
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before

                                Case MovementKind.Salida ' CUANDO SON VENTAS O FABRICACION
                                    ' sumar uds ventas
                                    Stock_Uds_Ventas_After = Art_StockRow.Uds_Ventas + Estadistica_DiariaRow.UdsTotales
                                    ' Exploded escandallo lines each reach this step as their own
                                    ' row, so every component is subtracted from its own stock
                                    ' line.
                                    Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual - Estadistica_DiariaRow.UdsTotales
                                    Art_StockRow.Uds_Ventas = Stock_Uds_Ventas_After
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before
                                    ' Only this movement kind passes each booked row and
                                    ' DtStock_AntesLotes to TakeFromLots.
                                    TakeFromLots(Estadistica_DiariaRow, DtStock_AntesLotes)

                                Case MovementKind.Venta
                                    ' sumar uds ventas
                                    Stock_Uds_Ventas_After = Art_StockRow.Uds_Ventas + Estadistica_DiariaRow.UdsTotales
                                    ' Same unit update as Salida but without any lot consumption.
                                    Stock_Uds_Compras_Before = Art_StockRow.Stock_Actual - Estadistica_DiariaRow.UdsTotales
                                    Art_StockRow.Uds_Ventas = Stock_Uds_Ventas_After
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before

                                Case MovementKind.CIERRE_CAJA

                                    ' TipoSI 1 replaces the initial units, 2 adds to them and 3
                                    ' sets them to 0. Any other value leaves Uds_Nuevo_Ini at the
                                    ' 0 set above.
                                    Select Case Estadistica_DiariaRow.TipoSI
                                        Case 1
                                            Uds_Nuevo_Ini = Estadistica_DiariaRow.UdsTotales
                                        Case 2
                                            Uds_Nuevo_Ini = Art_StockRow.Uds_Iniciales + Estadistica_DiariaRow.UdsTotales
                                        Case 3
                                            Uds_Nuevo_Ini = 0
                                    End Select
                                    ' Stock is rebuilt from all counters rather than adjusted.
                                    ' Example: initial 5, purchases 10, sales 3, all else 0 gives
                                    ' 12.
                                    Stock_Uds_Compras_Before = Uds_Nuevo_Ini + Art_StockRow.Uds_Compras + Art_StockRow.Uds_Regularizacion_In + Art_StockRow.Uds_Traspaso_In + Art_StockRow.Uds_Fabricacion_In -
                                                               Art_StockRow.Uds_Ventas - Art_StockRow.Uds_Regularizacion_Out - Art_StockRow.Uds_Traspaso_Out - Art_StockRow.Uds_Fabricacion_Out
                                    Art_StockRow.Uds_Iniciales = Uds_Nuevo_Ini
                                    Art_StockRow.Stock_Actual = Stock_Uds_Compras_Before

                                    ' All three TipoSI cases below apply the same change: Total
                                    ' and the units are added to the article's initial amount and
                                    ' units. PMC is then taken over initial plus purchases.
                                    If Art_TyC.Leer(Estadistica_DiariaRow.CodArticulo) Then

                                        Select Case Estadistica_DiariaRow.TipoSI
                                            Case 1
                                                ImporteCompra = Art_TyC.Article.Importe_Inicial + Art_TyC.Article.Importe_Compra + Estadistica_DiariaRow.Total
                                                UdsCompra = Art_TyC.Article.Uds_Iniciales + Art_TyC.Article.Uds_Compra + Estadistica_DiariaRow.UdsTotales
                                                Art_TyC.Article.Importe_Inicial = zDecimales.FPrecioParaTotal(Art_TyC.Article.Importe_Inicial + Estadistica_DiariaRow.Total)
                                                Art_TyC.Article.Uds_Iniciales = Art_TyC.Article.Uds_Iniciales + Estadistica_DiariaRow.UdsTotales

                                            Case 2

                                                ImporteCompra = Art_TyC.Article.Importe_Inicial + Art_TyC.Article.Importe_Compra + Estadistica_DiariaRow.Total
                                                UdsCompra = Art_TyC.Article.Uds_Iniciales + Art_TyC.Article.Uds_Compra + Estadistica_DiariaRow.UdsTotales
                                                Art_TyC.Article.Importe_Inicial = zDecimales.FPrecioParaTotal(Art_TyC.Article.Importe_Inicial + Estadistica_DiariaRow.Total)
                                                Art_TyC.Article.Uds_Iniciales = Art_TyC.Article.Uds_Iniciales + Estadistica_DiariaRow.UdsTotales

                                            Case 3

                                                ImporteCompra = Art_TyC.Article.Importe_Inicial + Art_TyC.Article.Importe_Compra + Estadistica_DiariaRow.Total
                                                UdsCompra = Art_TyC.Article.Uds_Iniciales + Art_TyC.Article.Uds_Compra + Estadistica_DiariaRow.UdsTotales
                                                Art_TyC.Article.Importe_Inicial = zDecimales.FPrecioParaTotal(Art_TyC.Article.Importe_Inicial + Estadistica_DiariaRow.Total)
                                                Art_TyC.Article.Uds_Iniciales = Art_TyC.Article.Uds_Iniciales + Estadistica_DiariaRow.UdsTotales

                                        End Select

                                        ' A zero unit total gives PMC 0 instead of a division by
                                        ' zero.
                                        If UdsCompra = 0 Then PMC = 0 Else PMC = ImporteCompra / UdsCompra
                                        Art_TyC.Article.PMC = zDecimales.FPrecioAlmacen(PMC)

                                        ' A failed save returns the translated message for this
                                        ' article, and the stock line is left unwritten.
                                        If Not Art_TyC.Grabar(False, True, True, True) Then
                                            Return String.Format(Traducs.Traducs.Traduc(8725), Estadistica_DiariaRow.CodArticulo, Art_TyC.CadenaExcepcion)
                                        End If

                                        ' Uds_Iniciales was already set to the new value above, so
                                        ' DtUds_Compras uses it. Importe_Inicial is raised only in
                                        ' these cases, so Total is added by hand to
                                        ' DtImportes_Compras.
                                        Select Case Estadistica_DiariaRow.TipoSI
                                            Case 1
                                                DtImportes_Compras = Art_StockRow.Importe_Inicial + Art_StockRow.Importe_Compras +
                                                              Art_StockRow.Importe_Traspasos + Estadistica_DiariaRow.Total
                                                DtUds_Compras = Art_StockRow.Uds_Iniciales + Art_StockRow.Uds_Compras +
                                                               Art_StockRow.Uds_Traspaso_In
                                                Art_StockRow.Importe_Inicial = zDecimales.FPrecioParaTotal(Art_StockRow.Importe_Inicial + Estadistica_DiariaRow.Total)
                                            Case 2
                                                DtImportes_Compras = Art_StockRow.Importe_Inicial + Art_StockRow.Importe_Compras +
                                                              Art_StockRow.Importe_Traspasos + Estadistica_DiariaRow.Total
                                                DtUds_Compras = Art_StockRow.Uds_Iniciales + Art_StockRow.Uds_Compras +
                                                               Art_StockRow.Uds_Traspaso_In
                                                Art_StockRow.Importe_Inicial = zDecimales.FPrecioParaTotal(Art_StockRow.Importe_Inicial + Estadistica_DiariaRow.Total)

                                            Case 3
                                                DtImportes_Compras = Art_StockRow.Importe_Inicial + Art_StockRow.Importe_Compras +
                                                              Art_StockRow.Importe_Traspasos + Estadistica_DiariaRow.Total
                                                DtUds_Compras = Art_StockRow.Uds_Iniciales + Art_StockRow.Uds_Compras +
                                                               Art_StockRow.Uds_Traspaso_In
                                                Art_StockRow.Importe_Inicial = zDecimales.FPrecioParaTotal(Art_StockRow.Importe_Inicial + Estadistica_DiariaRow.Total)

                                        End Select
                                        ' The warehouse PMC is the average of initial, purchase
                                        ' and transfer-in amounts over the matching units. It is 0
                                        ' when those units total 0.
                                        If DtUds_Compras = 0 Then Importe_PMC = 0 Else Importe_PMC = DtImportes_Compras / DtUds_Compras
                                        Art_StockRow.PMC = zDecimales.FPrecioAlmacen(Importe_PMC)

                                    End If

                            End Select

                            ' Each breakdown row is written on its own, so a later row for the
                            ' same article and warehouse re-reads the values written here.
                            taSA.Update(Art_Stock_DT)
                            resultado_ = taSA.ErrorDescripcion

                            If resultado_ <> "" Then
                                Return resultado_
                            End If

                        Next
                    End If
                End If
            Next

            ''**********************************************************************************************

            resultado_ = SaveLotStock(DtStock_AntesLotes)
            ' SaveLotStock and SaveTyCStock run only after every stock row has been written, each returning its
            ' error text.
            If resultado_ <> "" Then Return resultado_
            ' TyC changes are applied after lots and only when no earlier step returned an error.
            resultado_ = SaveTyCStock(DtStockTyC_Antes)
            If resultado_ <> "" Then Return resultado_
            ' Reached only when every row and both follow-up saves succeeded, which lets the
            ' transaction commit.
            Transaction.Complete()

        End Using
        Return ""
    End Function

    ''' <summary>
    ''' The average cost (PMC) of the article in a warehouse, 0 when it has no stock line there.
    ''' </summary>
    Friend Shared Function WarehouseAverageCost(ByVal articleCode As Decimal, ByVal warehouse As Decimal) As Decimal
        ' Reads the stored line of the article in the warehouse with parameters, ordered by Linea.
        ' Only the first line found is used.
        Dim stockLines As New Articulos_StockDataTable
        Dim adapter As New CapaUtil.zTableAdapter
        adapter.FillConParametros(stockLines, "*", "Articulos_Stock", "Codigo = @Codigo AND Codigo_Almacen = @Almacen",
                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", articleCode), New SqlClient.SqlParameter("@Almacen", warehouse)}, "Linea", True, True, "")
        ' No line and a null PMC both yield 0, so a transfer from such a warehouse adds no amount
        ' at the destination.
        If stockLines.Count = 0 OrElse stockLines(0).IsNull("PMC") Then Return 0
        Return stockLines(0).PMC
    End Function

    ''' <summary>
    ''' Takes the units of a booked stock row out of the article's lots in that warehouse, oldest
    ''' lot first, as negative rows of lots. Nothing is taken without traceability or a lot table,
    ''' or from lots with no stock.
    ''' </summary>
    Private Shared Sub TakeFromLots(ByVal row As DTDesgloseRow, ByVal lots As StockLotes_LineasDataTable)
        ' Without a lot table from the caller, or with traceability switched off, the units leave
        ' stock with no lot movement.
        If lots Is Nothing OrElse Not AppState.GeneralParams.Activar_Trazabilidad Then Exit Sub
        Dim stored As New StockLotes_LineasDataTable
        Dim adapter As New CapaUtil.zTableAdapter
        ' Only lots that still have stock are read, ordered by Lote. They come from the stored
        ' table, so changes queued earlier in the same call are not taken into account.
        adapter.FillConParametros(stored, "*", "StockLotes_Lineas", "Articulo = @Articulo AND Almacen = @Almacen AND UdsStock > 0",
                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", row.CodArticulo), New SqlClient.SqlParameter("@Almacen", row.Almacen)}, "Lote", True, True, "")
        ' Example: 7 units against lots of 5 and 4 adds -5 and -2, leaving pending 0. Units beyond
        ' the lots' total stock are left untaken without an error, and 0 or negative units take
        ' nothing.
        Dim pending As Decimal = row.UdsTotales
        For Each lot As StockLotes_LineasRow In stored.Select
            If pending <= 0 Then Exit For
            Dim taken As Decimal = Math.Min(pending, lot.UdsStock)
            ' The negative row is queued in the caller's table, and SaveLotStock adds it to the
            ' stored lot line later.
            lots.AddStockLotes_LineasRow(lot.Articulo, lot.Lote, lot.Almacen, -taken)
            pending -= taken
        Next
    End Sub

    ''' <summary>
    ''' Adds each lot stock change to the stored lot line of its article, lot and warehouse,
    ''' creating it when missing. Returns "" or the error text.
    ''' </summary>
    Friend Shared Function SaveLotStock(ByVal lots As StockLotes_LineasDataTable) As String
        ' With no table, there is nothing to save and no error.
        If lots Is Nothing Then Return ""
        Dim adapter As New CapaUtil.zTableAdapter
        For Each change As StockLotes_LineasRow In lots.Select
            Dim stored As New StockLotes_LineasDataTable
            ' Each change re-reads its lot line by article, lot and warehouse. Two changes for the
            ' same key therefore add up, because the second read sees the first update.
            adapter.FillConParametros(stored, "*", "StockLotes_Lineas", "Articulo = @Articulo AND Lote = @Lote AND Almacen = @Almacen",
                                      New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", change.Articulo), New SqlClient.SqlParameter("@Lote", change.Lote),
                                      New SqlClient.SqlParameter("@Almacen", change.Almacen)}, "", True, True, "")
            If stored.Count = 0 Then
                stored.AddStockLotes_LineasRow(change.Articulo, change.Lote, change.Almacen, change.UdsStock)
            Else
                ' A null stored quantity counts as 0, so 0 + -3 stores -3.
                stored(0).UdsStock = If(stored(0).IsNull("UdsStock"), 0D, stored(0).UdsStock) + change.UdsStock
            End If
            adapter.Update(stored)
            ' The first failing write ends the loop. Changes already written stay inside the
            ' transaction, which the caller then leaves uncompleted.
            If adapter.ErrorDescripcion <> "" Then Return adapter.ErrorDescripcion
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Adds each size and colour stock change to the article's TyC stock in that warehouse (SA),
    ''' creating the stock line when missing. Returns "" or the error text.
    ''' </summary>
    Private Shared Function SaveTyCStock(ByVal changes As CapaDatos_Stocks.DsTyC.DTStockTyCDataTable) As String
        ' With no table, the call does nothing and reports no error.
        If changes Is Nothing Then Return ""
        Dim adapter As New CapaUtil.zTableAdapter
        For Each change As CapaDatos_Stocks.DsTyC.DTStockTyCRow In changes.Select
            Dim stored As New DataTable("Articulos_TyC_Stock")
            ' The key is article, warehouse and the three dimensions D1, D2 and D3. An untyped
            ' DataTable is used for it.
            adapter.FillConParametros(stored, "*", "Articulos_TyC_Stock", "Articulo = @Articulo AND Almacen = @Almacen AND D1 = @D1 AND D2 = @D2 AND D3 = @D3",
                                      New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", change.Articulo), New SqlClient.SqlParameter("@Almacen", change.Almacen),
                                      New SqlClient.SqlParameter("@D1", change.D1), New SqlClient.SqlParameter("@D2", change.D2), New SqlClient.SqlParameter("@D3", change.D3)}, "", True, True, "")
            Dim line As DataRow
            If stored.Rows.Count = 0 Then
                line = stored.NewRow
                line("Articulo") = change.Articulo
                line("Almacen") = change.Almacen
                line("D1") = change.D1
                line("D2") = change.D2
                line("D3") = change.D3
                ' A new line starts at SA 0 so that the addition below is the first movement.
                line("SA") = 0D
                stored.Rows.Add(line)
            Else
                line = stored.Rows(0)
            End If
            ' Adds the change's Uds to SA, with null treated as 0. Example: SA 3 with Uds -1 gives
            ' 2.
            line("SA") = If(IsDBNull(line("SA")), 0D, CDec(line("SA"))) + change.Uds
            adapter.Update(stored)
            ' The first failing write returns its error, and later changes are not applied.
            If adapter.ErrorDescripcion <> "" Then Return adapter.ErrorDescripcion
        Next
        Return ""
    End Function

End Class
