' Builds a per-article stock movement listing for one warehouse and a subfamily range, between two
' days that must each have a stock check. GenerarDatos first checks the stock-check lines on the
' two boundary days and on the days between them. If these checks fail, it shows one message and
' binds an empty table. Otherwise it reads opening and closing inventory through
' StockSummaryBuilder and runs grouped SQL totals for purchases, staff use, invitations, sales,
' waste, transfers in and out, and end-day regularizations. It merges all of these by article code
' into one DtStock table, rescales the point-of-sale columns of articles with a fixed part, sets
' the subfamily descriptions and binds the table to the listing.
Imports CapaDatos_Stocks

Partial Public Class SalesReports

#Region "BROs"

    ''' <summary>
    ''' Gets its parameters from ParameterListing through ParametroDec, ParametroDate and
    ''' ParametroSQL, and sends its output through AsignarParametro and EnlazarListado; GenerarDatos
    ''' is the only member it defines.
    ''' </summary>
    Public Class StockListingReport
        Inherits ParameterListing

        ''' <summary>
        ''' The steps must run in this order: validation, twelve grouped queries and two inventory
        ''' snapshots, merging into dtStock, then rescaling. Both exit paths call EnlazarListado
        ''' with dtStock, so the listing is always bound, even when it has no rows.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' The warehouse is used twice: as a Decimal for the validation counts and the
            ' inventory snapshots, and as SQL text through ParametroSQL("Almacen") in every query
            ' filter. Both read the same parameter.
            Dim almacen As Decimal = ParametroDec("Almacen")
            Dim fechaInicial As DateTime = ParametroDate("FechaInicial")
            Dim fechaFinal As DateTime = ParametroDate("FechaFinal")
            Dim subFamiliaInicial As Decimal = ParametroDec("SubFamiliaInicial")
            Dim subFamiliaFinal As Decimal = ParametroDec("SubFamiliaFinal")
            ' AddDtStockRow takes its columns by position: code, description, StockInicial,
            ' purchases, Personal, Invitaciones, Venta, MermasEntrada, MermasSalida,
            ' TraspasoEntrada, TraspasoSalida, UdsRegularizadas, StockActual, then a flag. Every
            ' merge pass below depends on this order.
            Dim dtStock As New DsListadosEspeciales.DtStockDataTable()
            Dim fechaDesde, fechaHasta As DateTime
            Dim fechaParamIni As DateTime
            Dim fechaParamFin As DateTime
            fechaParamIni = ParametroDate("FechaInicial")
            fechaParamFin = ParametroDate("FechaFinal")
            Dim msgInicial As String = ""
            Dim msgActual As String = ""
            Dim msgIntermedio As String = ""
            ' Both bounds are cut to midnight so any time part in the parameters has no effect.
            ' For example, 15/03 17:40 becomes 15/03 00:00, and fechaDesde becomes 16/03 00:00.
            fechaInicial = New DateTime(fechaParamIni.Year, fechaParamIni.Month, fechaParamIni.Day, 0, 0, 0)
            ' Movements start on the day after the start date, because the opening stock is read
            ' at fechaInicial itself.
            fechaDesde = fechaInicial.AddDays(1)
            fechaFinal = New DateTime(fechaParamFin.Year, fechaParamFin.Month, fechaParamFin.Day, 0, 0, 0)
            ' fechaHasta is the upper bound of every movement query. It is also the only day used
            ' by the regularization query.
            fechaHasta = fechaFinal

            ' Passing the same date as both bounds counts only that day's regularization lines for
            ' the warehouse. A count of zero means there is no opening check.
            If LineItemValidator.ContarLineasRegularizacion(fechaInicial, fechaInicial, almacen) <= 0 Then
                msgInicial = "NO SE PUEDE EJECUTAR EL LISTADO. NO SE PUEDE CALCULAR LAS UNIDADES INICIALES, NO EXISTE NINGUNA COMPROBACIÓN DE STOCK REALIZADA EL DÍA " & fechaInicial.ToString("dd/MM/yyyy") & " PARA EL ALMACÉN " & almacen.ToString()
            End If
            ' The closing day needs its own stock check in the same way, because the closing stock
            ' and the regularized units come from that day.
            If LineItemValidator.ContarLineasRegularizacion(fechaFinal, fechaFinal, almacen) <= 0 Then
                msgActual = "NO SE PUEDE EJECUTAR EL LISTADO. NO SE PUEDE CALCULAR EL STOCK ACTUAL, NO EXISTE NINGUNA COMPROBACIÓN DE STOCK REALIZADA EL DÍA " & fechaFinal.ToString("dd/MM/yyyy") & " PARA EL ALMACÉN " & almacen.ToString()
            End If

            Dim mensaje As String
            Dim inventarioInicial As DsStock.DTInventarioDataTable
            Dim tablas, campos, condicion, agrupar As String
            Dim dtCompras As DataTable
            Dim adaptador As CapaUtil.zTableAdapter
            Dim dtPersonal, dtPersonalComb, dtInvitaciones, dtInvitacionesComb, dtVentas, dtVentasComb, dtMermasEntrada, dtMermasSalida, dtTraspasoEntrada, dtTraspasoSalida, dtRegularizaciones As DataTable
            Dim inventarioFinal As DsStock.DTInventarioDataTable
            Dim fila As DataRow
            Dim codigo As Decimal
            Dim descripcion As String
            Dim unidades As Decimal
            Dim encontrado As Boolean
            Dim filaInventario As DsStock.DTInventarioRow
            Dim filaStock As DsListadosEspeciales.DtStockRow
            Dim articulo As ArticuloMantenimiento
            Dim udsEscandallo, udsEscandalladas, factor As Decimal
            Dim descSubFamilia As String

            ' The window checked here runs from the day after the start to the day before the end,
            ' so the two boundary counts are not included. With 01/03 to 31/03 it covers 02/03 to
            ' 30/03. Any result above zero blocks the report.
            If LineItemValidator.ContarLineasRegularizacion(fechaDesde, fechaFinal.AddDays(-1), almacen) > 0 Then
                msgIntermedio = "NO SE PUEDE EJECUTAR EL LISTADO. EXISTEN COMPROBACIONES DE STOCK ENTRE LOS DÍAS " & fechaDesde.ToString("dd/MM/yyyy") & " Y " & fechaFinal.AddDays(-1).ToString("dd/MM/yyyy") & " PARA EL ALMACÉN " & almacen.ToString()
            End If

            CapaUtil.zSQL.FechaEntre("Hora", fechaDesde, fechaHasta)

            ' Only one message is ever shown, chosen in this order of priority: missing opening
            ' check, then missing closing check, then checks in between.
            If msgInicial <> "" OrElse msgActual <> "" OrElse msgIntermedio <> "" Then
                If msgInicial <> "" Then
                    mensaje = msgInicial
                ElseIf msgActual <> "" Then
                    mensaje = msgActual
                Else
                    mensaje = msgIntermedio
                End If
                CapaUtil.zInterCU.MessageBoxOk(mensaje, MessageBoxIcon.Hand, CType(1, CapaUtil.zMsgBox.EstiloBasico), 0, False)
                ' The header parameters get a blank value so the listing still has them when it
                ' opens empty.
                AsignarParametro("DescSubFamIni", " ", True)
                AsignarParametro("DescSubFamFin", " ", True)
                ' The table is still empty here, so the listing is bound with no rows before
                ' leaving.
                EnlazarListado(dtStock)
                Return
            End If

            inventarioInicial = New DsStock.DTInventarioDataTable()
            ' Opening snapshot at fechaInicial. The warehouse range is narrowed to the single
            ' almacen, and the subfamily range comes from the parameters. Each row's SA later
            ' becomes StockInicial.
            StockSummaryBuilder.FillInventoryTable(inventarioInicial, almacen, almacen, 0D, 999D, subFamiliaInicial, subFamiliaFinal, 0D, 9999999999999D, fechaInicial, 1, False, True, True, 1, True, False)

            dtCompras = New DataTable()
            adaptador = New CapaUtil.zTableAdapter()
            ' Purchase units are each line's Uds times its Coeficiente, summed per article.
            campos = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion, SUM(dbo.AlbaranesC_Lineas.Uds * dbo.AlbaranesC_Lineas.Coeficiente) AS Uds"
            tablas = "dbo.AlbaranesC_Lineas LEFT OUTER JOIN dbo.Articulos ON dbo.AlbaranesC_Lineas.Cod_Articulo = dbo.Articulos.Codigo"
            ' The filter is built as text from the ParametroSQL values. Although the join is LEFT
            ' OUTER, the CodSubfamilia test in the WHERE clause drops lines with no matching
            ' article, so Codigo is never null in the result. The same holds for every query
            ' below.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.AlbaranesC_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.AlbaranesC_Lineas.Cod_Almacen = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            agrupar = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion"
            adaptador.Fill(dtCompras, campos, tablas, condicion, "Articulos.Codigo", False, True, agrupar)

            ' These fields are shared by all eight Documentos_Lineas queries, which sum
            ' Uds_Proporcion per article under the alias Uds.
            campos = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion, SUM(dbo.Documentos_Lineas.Uds_Proporcion) AS Uds"
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
            agrupar = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion"

            dtPersonal = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
            ' Staff consumption covers lines with Personal = 1. Tipo 3 lines are left out here
            ' because they go only to the waste queries. The terminal's Almacen_Salida ties each
            ' line to the warehouse.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Personal = 1) AND (dbo.Documentos_Lineas.Tipo <> 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            adaptador.Fill(dtPersonal, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtPersonalComb = New DataTable()
            ' The Comb variants join on PLU_Aux_Combinado instead of PLU. This credits the units
            ' of the auxiliary article in combined lines to that article. Lines without an
            ' auxiliary article are excluded by the > 0 test.
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU_Aux_Combinado"
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Personal = 1) AND (dbo.Documentos_Lineas.Tipo <> 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ") AND (dbo.Documentos_Lineas.PLU_Aux_Combinado > 0)"
            adaptador.Fill(dtPersonalComb, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtInvitaciones = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
            ' A line flagged as both Personal and Invitacion is counted in both the staff and the
            ' invitation totals.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Invitacion = 1) AND (dbo.Documentos_Lineas.Tipo <> 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            adaptador.Fill(dtInvitaciones, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtInvitacionesComb = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU_Aux_Combinado"
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Invitacion = 1) AND (dbo.Documentos_Lineas.Tipo <> 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ") AND (dbo.Documentos_Lineas.PLU_Aux_Combinado>0)"
            adaptador.Fill(dtInvitacionesComb, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtVentas = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
            ' Sales take only lines with both flags at 0, so they never overlap the staff or
            ' invitation totals.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Personal = 0) AND (dbo.Documentos_Lineas.Invitacion = 0) AND (dbo.Documentos_Lineas.Tipo <> 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            adaptador.Fill(dtVentas, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtVentasComb = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU_Aux_Combinado"
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Personal = 0) AND (dbo.Documentos_Lineas.Invitacion = 0) AND (dbo.Documentos_Lineas.Tipo <> 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ") AND (dbo.Documentos_Lineas.PLU_Aux_Combinado>0)"
            adaptador.Fill(dtVentasComb, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtMermasEntrada = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
            ' Tipo 3 lines are split by the sign of Unidades: negative goes to MermasEntrada and
            ' positive to MermasSalida. Lines with zero units fall in neither.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Unidades < 0) AND (dbo.Documentos_Lineas.Tipo = 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            adaptador.Fill(dtMermasEntrada, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtMermasSalida = New DataTable()
            tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Lineas INNER JOIN dbo.Terminales ON dbo.Documentos_Lineas.Terminal = dbo.Terminales.Codigo ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Documentos_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.Documentos_Lineas.Unidades > 0) AND (dbo.Documentos_Lineas.Tipo = 3) AND (dbo.Terminales.Almacen_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            adaptador.Fill(dtMermasSalida, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtTraspasoEntrada = New DataTable()
            ' The transfer and regularization queries alias their sum as Uni, not Uds, and their
            ' merge loops read "Uni" to match.
            campos = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion, SUM(dbo.TraspasoAlmacenes_Lineas.Uds) AS Uni"
            tablas = "dbo.TraspasoAlmacenes_Lineas LEFT OUTER JOIN dbo.Articulos ON dbo.TraspasoAlmacenes_Lineas.Cod_Articulo = dbo.Articulos.Codigo"
            ' Incoming transfers are matched on Alma_Entrada and outgoing ones below on
            ' Alma_Salida. A transfer from a warehouse to itself would appear in both.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.TraspasoAlmacenes_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.TraspasoAlmacenes_Lineas.Alma_Entrada = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            agrupar = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion"
            adaptador.Fill(dtTraspasoEntrada, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtTraspasoSalida = New DataTable()
            campos = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion, SUM(dbo.TraspasoAlmacenes_Lineas.Uds) AS Uni"
            tablas = "dbo.TraspasoAlmacenes_Lineas LEFT OUTER JOIN dbo.Articulos ON dbo.TraspasoAlmacenes_Lineas.Cod_Articulo = dbo.Articulos.Codigo"
            condicion = CapaUtil.zSQL.FechaEntre("dbo.TraspasoAlmacenes_Lineas.Fecha", fechaDesde, fechaHasta) & " AND (dbo.TraspasoAlmacenes_Lineas.Alma_Salida = " & ParametroSQL("Almacen") & ") AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ")"
            agrupar = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion"
            adaptador.Fill(dtTraspasoSalida, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            dtRegularizaciones = New DataTable()
            campos = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion, SUM(dbo.Regularizaciones_Lineas.Uds) AS Uni"
            tablas = "dbo.Regularizaciones_Lineas LEFT OUTER JOIN dbo.Articulos ON dbo.Regularizaciones_Lineas.Cod_Articulo = dbo.Articulos.Codigo"
            ' Only the closing day's regularization lines are summed. Those are the units counted
            ' in the closing stock check.
            condicion = CapaUtil.zSQL.FechaEntre("dbo.Regularizaciones_Lineas.Fecha", fechaHasta, fechaHasta) & " AND (dbo.Articulos.CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND dbo.Articulos.CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & ") AND (dbo.Regularizaciones_Lineas.Almacen = " & ParametroSQL("Almacen") & ")"
            agrupar = "dbo.Articulos.Codigo, dbo.Articulos.Descripcion"
            adaptador.Fill(dtRegularizaciones, campos, tablas, condicion, "dbo.Articulos.Codigo", False, True, agrupar)

            inventarioFinal = New DsStock.DTInventarioDataTable()
            ' Closing snapshot at fechaFinal, with the same ranges as the opening one. Each row's
            ' SA later becomes StockActual.
            StockSummaryBuilder.FillInventoryTable(inventarioFinal, almacen, almacen, 0D, 999D, subFamiliaInicial, subFamiliaFinal, 0D, 9999999999999D, fechaFinal, 1, False, True, True, 1, True, False)

            ' Purchases seed dtStock without any lookup. The query groups by code, so each code
            ' arrives once.
            For Each fila In dtCompras.Rows
                codigo = CDec(fila("Codigo"))
                descripcion = CStr(fila("Descripcion"))
                unidades = CDec(fila("Uds"))
                dtStock.AddDtStockRow(codigo, descripcion, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, False)
            Next
            ' DataTable.Select with no row-state filter already sees Added and Modified rows.
            ' These AcceptChanges calls do not change what the later lookups find.
            dtStock.AcceptChanges()

            For Each fila In dtPersonal.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                ' Each pass looks rows up by code. Base passes assign with =, which replaces the
                ' zero placed there when the row was created. Codes not yet present get a new row
                ' with the value in that pass's column.
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    filaEncontrada.Personal = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    ' The last flag is True for rows first created from a Documentos_Lineas query.
                    ' It is False for rows created from purchases, transfers, regularizations or
                    ' inventory.
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtPersonalComb.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    ' This pass adds with +=, so it must run after the dtPersonal pass. That pass
                    ' assigns with = and would overwrite the combined units. For example, 4 units
                    ' by PLU plus 2 by PLU_Aux_Combinado gives Personal = 6.
                    filaEncontrada.Personal += unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtInvitaciones.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    filaEncontrada.Invitaciones = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtInvitacionesComb.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    ' Same ordering rule as the staff pass: the combined invitations add onto the
                    ' value set by the dtInvitaciones pass just above.
                    filaEncontrada.Invitaciones += unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtVentas.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    filaEncontrada.Venta = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtVentasComb.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    ' Combined sales add onto the dtVentas value, so these two passes cannot be
                    ' swapped.
                    filaEncontrada.Venta += unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtMermasEntrada.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    ' Waste has no combined variant, so both waste passes assign their totals
                    ' directly.
                    filaEncontrada.MermasEntrada = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, 0D, unidades, 0D, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtMermasSalida.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uds"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    filaEncontrada.MermasSalida = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, 0D, 0D, unidades, 0D, 0D, 0D, 0D, True)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtTraspasoEntrada.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uni"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    ' Transfer rows created here carry the False flag, like purchase rows.
                    filaEncontrada.TraspasoEntrada = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, 0D, 0D, 0D, unidades, 0D, 0D, 0D, False)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtTraspasoSalida.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uni"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    filaEncontrada.TraspasoSalida = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, unidades, 0D, 0D, False)
                End If
            Next
            dtStock.AcceptChanges()

            For Each fila In dtRegularizaciones.Rows
                encontrado = False
                codigo = CDec(fila("Codigo"))
                unidades = CDec(fila("Uni"))
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(codigo))
                    ' These are the closing-day counted units. No AcceptChanges runs before the
                    ' inventory passes, which does not affect the lookups.
                    filaEncontrada.UdsRegularizadas = unidades
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = CStr(fila("Descripcion"))
                    dtStock.AddDtStockRow(codigo, descripcion, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, unidades, 0D, False)
                End If
            Next

            ' The opening inventory fills StockInicial. For an article with stock but no movement
            ' in the window, a new row is created and its description is looked up by code.
            For Each filaInventario In inventarioInicial.Rows
                encontrado = False
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(filaInventario.CodArticulo))
                    filaEncontrada.StockInicial = filaInventario.SA
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = ArticuloMantenimiento.ObtenerDescripcionPLU(filaInventario.CodArticulo)
                    dtStock.AddDtStockRow(filaInventario.CodArticulo, descripcion, filaInventario.SA, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, False)
                End If
            Next
            dtStock.AcceptChanges()

            For Each filaInventario In inventarioFinal.Rows
                encontrado = False
                For Each filaEncontrada As DsListadosEspeciales.DtStockRow In dtStock.Select("Codigo = " & CStr(filaInventario.CodArticulo))
                    ' The closing inventory fills StockActual in the same way. An article present
                    ' only here gets a row with zero movements.
                    filaEncontrada.StockActual = filaInventario.SA
                    encontrado = True
                Next
                If Not encontrado Then
                    descripcion = ArticuloMantenimiento.ObtenerDescripcionPLU(filaInventario.CodArticulo)
                    dtStock.AddDtStockRow(filaInventario.CodArticulo, descripcion, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, filaInventario.SA, False)
                End If
            Next
            dtStock.AcceptChanges()

            ' One ArticuloMantenimiento instance is reused for all rows. Each Leer call loads the
            ' current row's code before TieneParteFija is checked.
            articulo = New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
            For Each filaStock In dtStock.Rows
                ' Rows whose article cannot be read, or has no fixed part, keep their units
                ' unchanged.
                If articulo.Leer(New Object() {filaStock.Codigo}) AndAlso articulo.TieneParteFija() Then
                    ' The per-recipe units come from the first row of articulo.Lin(1), read as an
                    ' escandallo row. Uds_Escandalladas comes from the article itself.
                    udsEscandallo = CType(articulo.Lin(1).Rows(0), CapaDatos.DsArticulos.Articulos_EscandallosRow).Unidades
                    udsEscandalladas = articulo.Article.Uds_Escandalladas
                    If udsEscandalladas <> 0D AndAlso udsEscandallo <> 0D Then
                        ' For example, Unidades 1 and Uds_Escandalladas 4 give a factor of 0.25,
                        ' so a Venta of 20 becomes 5.
                        factor = udsEscandallo / udsEscandalladas
                    Else
                        ' If either value is zero the factor is 0, which sets all five rescaled
                        ' columns to zero instead of dividing by zero.
                        factor = 0D
                    End If
                    ' Only the columns taken from Documentos_Lineas are rescaled. Purchases,
                    ' transfers, regularizations and both stock columns keep their original units.
                    filaStock.Personal *= factor
                    filaStock.Invitaciones *= factor
                    filaStock.Venta *= factor
                    filaStock.MermasEntrada *= factor
                    filaStock.MermasSalida *= factor
                End If
            Next
            dtStock.AcceptChanges()

            ' The descriptions of the two subfamily bounds are set as listing parameters,
            ' replacing the blanks used on the failure path.
            descSubFamilia = SubfamilyLookup.GetDescription(subFamiliaInicial)
            AsignarParametro("DescSubFamIni", descSubFamilia, True)
            descSubFamilia = SubfamilyLookup.GetDescription(subFamiliaFinal)
            AsignarParametro("DescSubFamFin", descSubFamilia, True)
            ' Binds the merged and rescaled table, one row per article code.
            EnlazarListado(dtStock)
        End Sub
    End Class

#End Region

End Class
