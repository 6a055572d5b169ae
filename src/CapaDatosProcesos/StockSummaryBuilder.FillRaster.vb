' Two shared routines collect stock movements for a range of article codes into a caller-supplied
' DTRaster table, one raster row per source row. Each reads its source tables in turn through one
' zTableAdapter, using filter strings built from the article range and date window: optional
' opening stock, purchase delivery-note lines, warehouse transfers, regularizations, manufacturing
' lines, ticket sales and ticket returns. Each row is tagged with a Tipo code from 1 to 7 for its
' source. FillRasterByDateRange covers every warehouse and records the warehouse in AlmaE or
' AlmaS. FillRasterByWarehouse limits every query to one warehouse, sets both warehouse columns to
' zero and carries direction in the sign of Uds. Rows are only appended and the raster is not
' cleared, so calling either routine twice on the same table adds the same movements twice.
Imports CapaDatos_Stocks
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaDatos
Imports System.Data.SqlClient
Imports CapaDatos_Comunicaciones
Imports Traducs.Traducs

Partial Public Class StockSummaryBuilder

    ''' <summary>
    ''' Carga en raster las entradas y salidas de los productos del rango para el stock de todos los almacenes
    ''' </summary>
    Public Shared Sub FillRasterByDateRange(ByRef raster As DsStock.DTRasterDataTable, ByVal articuloDesde As Decimal, ByVal articuloHasta As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, Optional ByVal incluirStockInicial As Boolean = True)
        ' For each source, a typed DataTable is filled from the database with a filter built by
        ' concatenation, its rows are taken with Select, and each row is copied field by field
        ' into a new raster row. The source order in the body sets the order in which rows are
        ' appended to raster.
        Dim fila As DsStock.DTRasterRow
        Dim dtStockInicial As New DsStockInicial.StockInicial_LineasDataTable
        Dim filaStockInicial As DsStockInicial.StockInicial_LineasRow
        Dim dtAlbaranes As New DsAlbaranesC.AlbaranesC_LineasDataTable
        Dim filaAlbaran As DsAlbaranesC.AlbaranesC_LineasRow
        Dim dtTraspasos As New DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable
        Dim filaTraspaso As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow
        Dim dtRegularizaciones As New DsRegularizaciones.Regularizaciones_SublineasDataTable
        Dim filaRegularizacion As DsRegularizaciones.Regularizaciones_SublineasRow
        Dim dtFabricaciones As New DsFabricaciones.Fabricaciones_LineasDataTable
        Dim filaFabricacion As DsFabricaciones.Fabricaciones_LineasRow
        Dim dtVentas As New DsResumenVentas.Ventas_Movimientos_StockDataTable
        Dim filaVenta As DsResumenVentas.Ventas_Movimientos_StockRow
        Dim dtDevoluciones As New DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockDataTable
        Dim filaDevolucion As DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockRow
        Dim campos As String
        Dim tabla As String
        Dim filtro As String
        Dim orden As String
        Dim adaptador As New zTableAdapter
        Dim filas() As DataRow
        Dim indiceStock As Integer
        Dim indiceAlbaran As Integer
        Dim indiceTraspaso As Integer

        ' Opening stock is the only block with no date condition, so every opening line in the
        ' article range is included whatever fechaDesde and fechaHasta are. It is read by default
        ' here, but not in FillRasterByWarehouse.
        If incluirStockInicial = True Then
            'Stock Inicial
            campos = "*"
            tabla = "StockInicial_Lineas"
            ' Both bounds are inclusive: articuloDesde 100 and articuloHasta 200 give
            ' "Cod_Articulo >= 100 AND Cod_Articulo <= 200". If articuloDesde is greater than
            ' articuloHasta, no row can match and the block adds nothing.
            filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta
            orden = "Cod_Articulo,Almacen,Linea"
            adaptador.Fill(dtStockInicial, campos, tabla, filtro, orden, False, True, "")
            ' Select with no arguments returns every row of the filled table as a DataRow array,
            ' which the loop then indexes.
            filas = dtStockInicial.Select()
            For indiceStock = 0 To filas.Length - 1
                filaStockInicial = filas(indiceStock)
                ' NewDTRasterRow only creates a detached row with the raster schema. The row joins
                ' the table when AddDTRasterRow is called at the end of the loop body.
                fila = raster.NewDTRasterRow
                fila.CodArticulo = filaStockInicial.Cod_Articulo
                ' Opening stock lines get zSQL.FechaMinima as their date instead of a date
                ' read from the line.
                fila.Fecha = zSQL.FechaMinima()
                fila.Tipo = 1 'Stock Inicial
                ' Sources with no document series get six spaces in Serie and 0 in Codigo, so
                ' these columns are always given a value.
                fila.Serie = New String(" ", 6)
                fila.Codigo = 0
                fila.Linea = filaStockInicial.Linea
                fila.Uds = filaStockInicial.Uds
                ' The opening quantity is booked as an entry into its own warehouse, with no exit
                ' warehouse.
                fila.AlmaE = filaStockInicial.Almacen
                fila.AlmaS = 0
                ' The description comes from the translation lookup and is upper-cased, so it
                ' follows the active language.
                fila.Descripcion = Traduc(570).ToUpper()
                raster.AddDTRasterRow(fila)
            Next
        End If

        'Movimientos Tipo Albaranes Compra Venta
        campos = "*"
        tabla = "AlbaranesC_Lineas"
        ' From here on, every source is also limited to the date window through the condition that
        ' zSQL.FechaEntre builds on the Fecha column.
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta)
        orden = "Fecha,Cod_Articulo,Serie_Albaran,AlbaranesC_Lineas.Codigo,Linea"
        adaptador.Fill(dtAlbaranes, campos, tabla, filtro, orden, False, True, "")
        filas = dtAlbaranes.Select
        For indiceAlbaran = 0 To filas.Length - 1
            filaAlbaran = filas(indiceAlbaran)
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaAlbaran.Cod_Articulo
            fila.Fecha = filaAlbaran.Fecha
            fila.Tipo = 2
            fila.Serie = filaAlbaran.Serie_Albaran
            fila.Codigo = filaAlbaran.Codigo
            fila.Linea = filaAlbaran.Linea
            ' Free units are added before the coefficient is applied. For example, Uds 10 and
            ' Uds_Regaladas 2 with Coeficiente 1 give 12, and with Coeficiente -1 they give -12.
            fila.Uds = (filaAlbaran.Uds + filaAlbaran.Uds_Regaladas) * filaAlbaran.Coeficiente
            ' The line's warehouse always goes to AlmaE here, whatever the sign of the computed
            ' quantity.
            fila.AlmaE = filaAlbaran.Cod_Almacen
            fila.AlmaS = 0
            fila.Descripcion = Traduc(17).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Traspaso Almacenes
        campos = "*"
        tabla = "TraspasoAlmacenes_Lineas"
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta)
        orden = "Fecha,Cod_Articulo,Linea"
        adaptador.Fill(dtTraspasos, campos, tabla, filtro, orden, False, True, "")
        filas = dtTraspasos.Select
        For indiceTraspaso = 0 To filas.Length - 1
            filaTraspaso = filas(indiceTraspaso)
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaTraspaso.Cod_Articulo
            fila.Fecha = filaTraspaso.Fecha
            fila.Tipo = 3
            fila.Serie = New String(" ", 6)
            fila.Codigo = 0
            fila.Linea = filaTraspaso.Linea
            ' Transfer quantities are copied as stored. Direction comes only from the pair AlmaE
            ' and AlmaS, which both hold a warehouse in this all-warehouse view.
            fila.Uds = filaTraspaso.Uds
            fila.AlmaE = filaTraspaso.Alma_Entrada
            fila.AlmaS = filaTraspaso.Alma_Salida
            fila.Descripcion = Traduc(5499).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Regularizaciones
        campos = "*"
        tabla = "Regularizaciones_Sublineas"
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta)
        orden = "Fecha,Cod_Articulo,Linea,Sublinea"
        adaptador.Fill(dtRegularizaciones, campos, tabla, filtro, orden, False, True, "")
        filas = dtRegularizaciones.Select
        For Each filaRegularizacion In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaRegularizacion.Cod_Articulo
            fila.Fecha = filaRegularizacion.Fecha
            fila.Tipo = 4
            fila.Serie = New String(" ", 6)
            ' Regularizations have no document number, so their Linea fills Codigo and their
            ' Sublinea fills Linea.
            fila.Codigo = filaRegularizacion.Linea
            fila.Linea = filaRegularizacion.Sublinea
            ' The sign chooses the warehouse column. Uds 5 gives AlmaE = Almacen, AlmaS = 0 and
            ' Uds 5, while Uds -3 gives AlmaE = 0, AlmaS = Almacen and Uds -3, so the quantity
            ' keeps its sign. Zero is treated as an entry.
            If filaRegularizacion.Uds >= 0 Then
                fila.AlmaE = filaRegularizacion.Almacen
                fila.AlmaS = 0
                fila.Uds = filaRegularizacion.Uds
            Else
                fila.AlmaE = 0
                fila.AlmaS = filaRegularizacion.Almacen
                fila.Uds = filaRegularizacion.Uds
            End If
            fila.Descripcion = Traduc(567).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Fabricaciones
        campos = "*"
        tabla = "Fabricaciones_Lineas"
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta)
        orden = "Fecha,Cod_Articulo,Cod_Fabricacion,Linea"
        adaptador.Fill(dtFabricaciones, campos, tabla, filtro, orden, False, True, "")
        filas = dtFabricaciones.Select
        For Each filaFabricacion In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaFabricacion.Cod_Articulo
            fila.Fecha = filaFabricacion.Fecha
            fila.Tipo = 5 'Fabricaciones Lineas
            fila.Serie = New String(" ", 6)
            fila.Codigo = filaFabricacion.Cod_Fabricacion
            fila.Linea = filaFabricacion.Linea

            ' ES 1 books the line as an entry with the quantity as stored.
            If filaFabricacion.ES = 1 Then
                fila.AlmaE = filaFabricacion.Almacen
                fila.AlmaS = 0
                fila.Uds = filaFabricacion.Uds
            End If

            ' ES 2 books the line as an exit and negates the quantity: Uds 4 becomes -4, with the
            ' warehouse in AlmaS.
            If filaFabricacion.ES = 2 Then
                fila.AlmaE = 0
                fila.AlmaS = filaFabricacion.Almacen
                fila.Uds = -filaFabricacion.Uds
            End If

            fila.Descripcion = Traduc(8770).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Movimientos Tipo Tickets
        campos = "*"
        tabla = "Ventas_Movimientos_Stock"
        filtro = "Articulo >= " & articuloDesde & " AND Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta)
        orden = "Fecha,Articulo,Almacen"
        adaptador.Fill(dtVentas, campos, tabla, filtro, orden, False, True, "")
        filas = dtVentas.Select
        For Each filaVenta In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaVenta.Articulo
            fila.Fecha = filaVenta.Fecha
            fila.Tipo = 6 'Ticket
            fila.Serie = New String(" ", 6)
            ' Ticket movements carry no series or document number, so Codigo and Linea both take
            ' the warehouse code.
            fila.Codigo = filaVenta.Almacen
            fila.Linea = filaVenta.Almacen
            ' Ticket units are copied as stored and booked as an exit from the ticket's warehouse.
            ' FillRasterByWarehouse negates the same value instead.
            fila.Uds = filaVenta.Uds
            fila.AlmaE = 0
            fila.AlmaS = filaVenta.Almacen
            fila.Descripcion = Traduc(224).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Movimientos Tipo Devolucion Tickets
        campos = "*"
        tabla = "AlbaranesVenta_SubLineas_Stock"
        filtro = "Articulo >= " & articuloDesde & " AND Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta)
        orden = "Fecha,Articulo,Almacen"
        adaptador.Fill(dtDevoluciones, campos, tabla, filtro, orden, False, True, "")
        filas = dtDevoluciones.Select
        For Each filaDevolucion In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaDevolucion.Articulo
            fila.Fecha = filaDevolucion.Fecha
            fila.Tipo = 7
            ' Returns keep their own series, document number and line, so each return row can be
            ' traced back to its source subline.
            fila.Serie = filaDevolucion.Serie
            fila.Codigo = filaDevolucion.Num_Albaran
            fila.Linea = filaDevolucion.Linea
            ' Unidades is copied without a sign change, and the warehouse goes to AlmaS.
            fila.Uds = filaDevolucion.Unidades
            fila.AlmaE = 0
            fila.AlmaS = filaDevolucion.Almacen
            fila.Descripcion = Traduc(8771).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

    End Sub

    ''' <summary>
    ''' Carga en raster las entradas y salidas de los productos del rango para el stock de un almacén
    ''' </summary>
    Public Shared Sub FillRasterByWarehouse(ByRef raster As DsStock.DTRasterDataTable, ByVal articuloDesde As Decimal, ByVal articuloHasta As Decimal, ByVal fechaDesde As Date, ByVal fechaHasta As Date, ByVal almacen As Decimal, Optional ByVal incluirStockInicial As Boolean = False)
        ' Uses the same sources and Tipo codes as FillRasterByDateRange, but every filter also
        ' requires the given warehouse. Because the warehouse is fixed, AlmaE and AlmaS stay zero
        ' and whether a row adds or removes stock depends on the sign of Uds.
        Dim fila As DsStock.DTRasterRow
        Dim dtStockInicial As New DsStockInicial.StockInicial_LineasDataTable
        Dim filaStockInicial As DsStockInicial.StockInicial_LineasRow
        Dim dtAlbaranes As New DsAlbaranesC.AlbaranesC_LineasDataTable
        Dim filaAlbaran As DsAlbaranesC.AlbaranesC_LineasRow
        Dim dtTraspasos As New DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable
        Dim filaTraspaso As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasRow
        Dim dtRegularizaciones As New DsRegularizaciones.Regularizaciones_SublineasDataTable
        Dim filaRegularizacion As DsRegularizaciones.Regularizaciones_SublineasRow
        Dim dtFabricaciones As New DsFabricaciones.Fabricaciones_LineasDataTable
        Dim filaFabricacion As DsFabricaciones.Fabricaciones_LineasRow
        Dim dtVentas As New DsResumenVentas.Ventas_Movimientos_StockDataTable
        Dim filaVenta As DsResumenVentas.Ventas_Movimientos_StockRow
        Dim dtDevoluciones As New DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockDataTable
        Dim filaDevolucion As DsAlbaranesGestion.AlbaranesVenta_SubLineas_StockRow
        Dim campos As String
        Dim tabla As String
        Dim filtro As String
        Dim orden As String
        Dim adaptador As New zTableAdapter
        Dim filas() As DataRow
        Dim indiceStock As Integer
        Dim indiceAlbaran As Integer
        Dim indiceEntrada As Integer
        Dim indiceSalida As Integer

        ' Opening stock is off by default here. Unless incluirStockInicial is True, the result
        ' holds only movements inside the date window.
        If incluirStockInicial = True Then
            'Stock Inicial
            campos = "*"
            tabla = "StockInicial_Lineas"
            ' The warehouse code is concatenated inside quotes: almacen 3 gives "Almacen = '3'".
            ' Every later block uses the same form on its own warehouse column.
            filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND Almacen = '" & almacen & "'"
            ' No order is requested for opening stock lines.
            orden = ""
            adaptador.Fill(dtStockInicial, campos, tabla, filtro, orden, False, True, "")
            filas = dtStockInicial.Select()
            For indiceStock = 0 To filas.Length - 1
                filaStockInicial = filas(indiceStock)
                fila = raster.NewDTRasterRow
                fila.CodArticulo = filaStockInicial.Cod_Articulo
                fila.Fecha = zSQL.FechaMinima()
                fila.Tipo = 1 'Stock Inicial
                fila.Serie = New String(" ", 6)
                fila.Codigo = 0
                fila.Linea = filaStockInicial.Linea
                fila.Uds = filaStockInicial.Uds
                ' Both warehouse columns are zero because the filter already fixes the warehouse.
                fila.AlmaE = 0
                fila.AlmaS = 0
                fila.Descripcion = Traduc(570).ToUpper()
                raster.AddDTRasterRow(fila)
            Next
        End If

        'Movimientos Tipo Albaranes Compra Venta
        campos = "*"
        tabla = "AlbaranesC_Lineas"
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " AND Cod_Almacen = '" & almacen & "'"
        orden = "Fecha,Cod_Articulo,Serie_Albaran,AlbaranesC_Lineas.Codigo,Linea"
        adaptador.Fill(dtAlbaranes, campos, tabla, filtro, orden, False, True, "")
        filas = dtAlbaranes.Select
        For indiceAlbaran = 0 To filas.Length - 1
            filaAlbaran = filas(indiceAlbaran)
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaAlbaran.Cod_Articulo
            fila.Fecha = filaAlbaran.Fecha
            fila.Tipo = 2
            fila.Serie = filaAlbaran.Serie_Albaran
            fila.Codigo = filaAlbaran.Codigo
            fila.Linea = filaAlbaran.Linea
            ' Same quantity formula as the all-warehouse version: units plus free units,
            ' multiplied by the coefficient.
            fila.Uds = (filaAlbaran.Uds + filaAlbaran.Uds_Regaladas) * filaAlbaran.Coeficiente
            fila.AlmaE = 0
            fila.AlmaS = 0
            fila.Descripcion = Traduc(17).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Traspaso Almacenes
        campos = "*"
        tabla = "TraspasoAlmacenes_Lineas"
        ' Transfers are read in two passes. This first pass takes lines whose entry warehouse is
        ' almacen and keeps Uds positive. The second pass takes lines whose exit warehouse is
        ' almacen.
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " AND Alma_Entrada = '" & almacen & "'"
        orden = "Fecha,Cod_Articulo,Linea"
        adaptador.Fill(dtTraspasos, campos, tabla, filtro, orden, False, True, "")
        filas = dtTraspasos.Select
        For indiceEntrada = 0 To filas.Length - 1
            filaTraspaso = filas(indiceEntrada)
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaTraspaso.Cod_Articulo
            fila.Fecha = filaTraspaso.Fecha
            fila.Tipo = 3
            fila.Serie = New String(" ", 6)
            fila.Codigo = 0
            fila.Linea = filaTraspaso.Linea
            ' For example, moving 6 units from warehouse 2 to warehouse 3 gives +6 in this pass
            ' when almacen is 3.
            fila.Uds = filaTraspaso.Uds
            fila.AlmaE = 0
            fila.AlmaS = 0
            fila.Descripcion = Traduc(5499).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        campos = "*"
        tabla = "TraspasoAlmacenes_Lineas"
        ' The second pass selects lines leaving the warehouse, reusing the same typed table and
        ' filter shape with Alma_Salida in place of Alma_Entrada.
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " AND Alma_Salida = '" & almacen & "'"
        orden = "Fecha,Cod_Articulo,Linea"
        adaptador.Fill(dtTraspasos, campos, tabla, filtro, orden, False, True, "")
        filas = dtTraspasos.Select
        For indiceSalida = 0 To filas.Length - 1
            filaTraspaso = filas(indiceSalida)
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaTraspaso.Cod_Articulo
            fila.Fecha = filaTraspaso.Fecha
            fila.Tipo = 3
            fila.Serie = New String(" ", 6)
            fila.Codigo = 0
            fila.Linea = filaTraspaso.Linea
            ' Outgoing transfers are negated: the 6-unit move from warehouse 2 gives -6 when
            ' almacen is 2. A line whose entry and exit warehouse are both almacen appears in both
            ' passes, as +6 and -6.
            fila.Uds = -filaTraspaso.Uds
            fila.AlmaE = 0
            fila.AlmaS = 0
            fila.Descripcion = Traduc(5499).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Regularizaciones
        campos = "*"
        tabla = "Regularizaciones_Sublineas"
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " AND Almacen = '" & almacen & "'"
        orden = "Fecha,Cod_Articulo,Linea,Sublinea"
        adaptador.Fill(dtRegularizaciones, campos, tabla, filtro, orden, False, True, "")
        filas = dtRegularizaciones.Select
        For Each filaRegularizacion In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaRegularizacion.Cod_Articulo
            fila.Fecha = filaRegularizacion.Fecha
            fila.Tipo = 4
            fila.Serie = New String(" ", 6)
            fila.Codigo = filaRegularizacion.Linea
            fila.Linea = filaRegularizacion.Sublinea
            ' The regularization quantity keeps its stored sign, so a negative adjustment lowers
            ' stock without needing an exit warehouse.
            fila.Uds = filaRegularizacion.Uds
            fila.AlmaE = 0
            fila.AlmaS = 0
            fila.Descripcion = Traduc(567).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Fabricaciones
        campos = "*"
        tabla = "Fabricaciones_Lineas"
        filtro = "Cod_Articulo >= " & articuloDesde & " AND Cod_Articulo <= " & articuloHasta & " AND " & zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " AND Almacen = '" & almacen & "'"
        orden = "Fecha,Cod_Articulo,Cod_Fabricacion,Linea"
        adaptador.Fill(dtFabricaciones, campos, tabla, filtro, orden, False, True, "")
        filas = dtFabricaciones.Select
        For Each filaFabricacion In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaFabricacion.Cod_Articulo
            fila.Fecha = filaFabricacion.Fecha
            fila.Tipo = 5 'Fabricaciones Lineas
            fila.Serie = New String(" ", 6)
            fila.Codigo = filaFabricacion.Cod_Fabricacion
            fila.Linea = filaFabricacion.Linea
            ' ES is not read here; the manufacturing quantity is copied as stored.
            fila.Uds = filaFabricacion.Uds

            fila.AlmaE = 0
            fila.AlmaS = 0

            fila.Descripcion = Traduc(8770).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Movimientos Tipo Tickets
        campos = "*"
        tabla = "Ventas_Movimientos_Stock"
        filtro = "Articulo >= " & articuloDesde & " AND Articulo <= " & articuloHasta & " AND " & _
                                   zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & "AND Almacen = '" & almacen & "'"
        orden = "Fecha,Articulo,Almacen"
        adaptador.Fill(dtVentas, campos, tabla, filtro, orden, False, True, "")
        filas = dtVentas.Select
        For Each filaVenta In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaVenta.Articulo
            fila.Fecha = filaVenta.Fecha
            fila.Tipo = 6 'Ticket
            fila.Serie = New String(" ", 6)
            fila.Codigo = filaVenta.Almacen
            fila.Linea = filaVenta.Almacen
            ' Ticket sales are negated so they reduce the warehouse's stock: a ticket of 2 units
            ' gives -2.
            fila.Uds = -filaVenta.Uds
            fila.AlmaE = 0
            fila.AlmaS = 0
            fila.Descripcion = Traduc(224).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

        'Movimientos Tipo Devolucion Tickets
        campos = "*"
        ' Returns are read from their own stock table, with the same article and date conditions
        ' plus the warehouse condition.
        tabla = "AlbaranesVenta_Sublineas_Stock"
        filtro = "Articulo >= " & articuloDesde & " AND Articulo <= " & articuloHasta & " AND " & _
                                   zSQL.FechaEntre("Fecha", fechaDesde, fechaHasta) & " AND Almacen = '" & almacen & "'"
        orden = "Fecha,Articulo,Almacen"
        adaptador.Fill(dtDevoluciones, campos, tabla, filtro, orden, False, True, "")
        filas = dtDevoluciones.Select
        For Each filaDevolucion In filas
            fila = raster.NewDTRasterRow
            fila.CodArticulo = filaDevolucion.Articulo
            fila.Fecha = filaDevolucion.Fecha
            fila.Tipo = 7
            fila.Serie = filaDevolucion.Serie
            fila.Codigo = filaDevolucion.Num_Albaran
            fila.Linea = filaDevolucion.Linea
            ' Return units are negated, so a stored 3 gives -3, matching the sign used for ticket
            ' sales at the same warehouse.
            fila.Uds = -filaDevolucion.Unidades
            fila.AlmaE = 0
            fila.AlmaS = 0
            fila.Descripcion = Traduc(8771).ToUpper()
            raster.AddDTRasterRow(fila)
        Next

    End Sub

End Class
