' Builds a season's profitability report grouped by brand, then subfamily, then article, and
' formats its amount columns when the grid is exported to Excel. BuildBrandSubFamilyReport loads
' the sales lines for a range of brand codes. It creates brand rows and one subfamily row per
' brand/subfamily pair, then totals in-season amounts, out-of-season amounts and costs for each
' article. Finally it rolls these up into subfamily and brand totals in SpecialStatisticsDataSet.
' The three tables are linked by brand code and by the Linea number of each brand/subfamily pair,
' so subfamily rows must exist before any article is processed. FormatExcelColumn handles the
' exporter's column initialisation and gives those amount columns two decimals.
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports CapaUtil
Imports CapaDatos
Imports Traducs

Partial Public Class SpecialStatisticsForm
    Inherits FormBaseVisualConPie
#Region "Procesos"
    ''' <summary>
    ''' Fills DtMarcaTres, DtSubFamiliaTres and DtArticulosTres in several passes over one in-memory
    ''' query result: distinct brands and pairs first, then one row per distinct article, then
    ''' totals written back from per-Linea accumulators.
    ''' </summary>
    Private Sub BuildBrandSubFamilyReport()
        'Función que calcula los datos del listado separándolos por Marcas

        Dim wtVentas As DsEstadisticaEspecial.DtVentasTresDataTable = New DsEstadisticaEspecial.DtVentasTresDataTable
        Dim wdrVentas As DsEstadisticaEspecial.DtVentasTresRow
        Dim wtAdapVentas As New zTableAdapter
        Dim wCampos, wFrom, wWhere As String
        Dim wMasDinero, wMenosDinero As Decimal
        Dim wUPCMarca, wPMCMarca As Decimal

        Me.IniProceso()

        ' When RellenaTablas returns False, the warning is shown and the method returns before any
        ' query is run.
        If Not Me.RellenaTablas() Then
            zInterCU.MessageBoxOk(Traduc(4124), MessageBoxIcon.Warning, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' The two editor values are the inclusive lower and upper brand codes in the WHERE clause;
        ' a lower value above the upper one returns no rows.
        wMasDinero = Me.BrandNumericEditor.ValueDecimal
        wMenosDinero = Me.NumericEditor5.ValueDecimal

        wCampos = "dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.Descripcion, dbo.Articulos.Codigo_Marca, dbo.Marcas.Descripcion AS DescMarca, dbo.Articulos.CodSubfamilia, dbo.SubFamilias.Descripcion AS DescSubFam, dbo.Documentos_Lineas.Unidades, dbo.Documentos_Lineas.Total_Real_Linea AS Total_Con_Rec_Dto, dbo.Articulos.PMC, dbo.Articulos.UPC, dbo.Documentos_Lineas.Fecha, dbo.Documentos_Lineas.Temporada, dbo.Documentos_Lineas.Temporada_Activa"
        ' The outer joins keep sales lines whose article has no brand or subfamily, so DescMarca
        ' can be null; that case is handled when brand rows are created.
        wFrom = "dbo.SubFamilias RIGHT OUTER JOIN dbo.Articulos ON dbo.SubFamilias.Codigo = dbo.Articulos.CodSubfamilia LEFT OUTER JOIN dbo.Marcas ON dbo.Articulos.Codigo_Marca = dbo.Marcas.Codigo RIGHT OUTER JOIN dbo.Documentos_Lineas ON dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU"
        ' The season text is trimmed and its single quotes are doubled so that it stays inside the
        ' SQL string literal.
        wWhere = "(dbo.Articulos.Codigo_Marca >= " & wMasDinero & " AND dbo.Articulos.Codigo_Marca <= " & wMenosDinero & ") AND dbo.Documentos_Lineas.Temporada= '" & Temporada.Text.Trim.Replace("'", "''") & "'"

        ' Every later step reads these rows from wtVentas in memory; no other query is made.
        wtAdapVentas.Fill(wtVentas, wCampos, wFrom, wWhere, "", False, True, "")

        'Hay que recoger el array con todas las marcas sin repetirse.
        Dim wMarcaActual As Decimal = -1
        Dim wDescMarcaActual As String
        Dim wndexSubLinea As Decimal = 0
        'Consulta de marcas
        For Each wdrMarca As DsEstadisticaEspecial.DtVentasTresRow In wtVentas.Select("", "Codigo_Marca")
            If wdrMarca.Codigo_Marca = wMarcaActual Then
                Continue For
            End If
            If Not wdrMarca.IsDescMarcaNull Then
                wDescMarcaActual = wdrMarca.DescMarca
            Else
                wDescMarcaActual = "Marca Inexistente"
            End If
            ' The eight zeros start the brand total columns, which the final pass adds to with +=.
            SpecialStatisticsDataSet.DtMarcaTres.AddDtMarcaTresRow(wdrMarca.Codigo_Marca, wDescMarcaActual, 0, 0, 0, 0, 0, 0, 0, 0)
            wMarcaActual = wdrMarca.Codigo_Marca
            ' Reset for each brand so the same subfamily under a second brand still gets its own
            ' row.
            Dim wSubFamiliaActual As Decimal = -1
            'Consulta de subfamilias
            For Each wdrVentas In wtVentas.Select("Codigo_Marca=" & wMarcaActual, "CodSubfamilia")
                Dim wdrNewSubFam As DsEstadisticaEspecial.DtSubFamiliaTresRow
                If wdrVentas.CodSubfamilia = wSubFamiliaActual Then
                    Continue For
                Else
                    ' The counter runs across all brands and starts at 1, so each brand/subfamily
                    ' pair gets a distinct Linea. For example, brand 1 with subfamilies 3 and 5
                    ' and brand 2 with subfamily 3 get Linea 1, 2 and 3. Its final value is the
                    ' number of pairs and sizes the accumulator arrays.
                    wndexSubLinea += 1
                    wdrNewSubFam = SpecialStatisticsDataSet.DtSubFamiliaTres.NewDtSubFamiliaTresRow
                    wdrNewSubFam.Marca = wdrVentas.Codigo_Marca
                    wdrNewSubFam.Linea = wndexSubLinea
                    wdrNewSubFam.SubFamilia = wdrVentas.CodSubfamilia
                    wdrNewSubFam.Descripcion = wdrVentas.DescSubFam

                    wdrNewSubFam.ImpTemporadaSubFam = 0
                    wdrNewSubFam.ImpFueraTemporadaSubFam = 0
                    wdrNewSubFam.UPC_SubFam = 0
                    wdrNewSubFam.PMC_SubFam = 0
                    wdrNewSubFam.PorcenBenefPMC_SubFam = 0
                    wdrNewSubFam.ImpBenefPMC_SubFam = 0
                    wdrNewSubFam.PorcenBenefUPC_SubFam = 0
                    wdrNewSubFam.ImpBenefUPC_SubFam = 0

                    SpecialStatisticsDataSet.DtSubFamiliaTres.AddDtSubFamiliaTresRow(wdrNewSubFam)
                    wSubFamiliaActual = wdrVentas.CodSubfamilia
                End If
            Next
        Next

        'Asignamos un índice a cada artículo
        Dim wundices As Integer = -1
        Dim wPLUActual As Decimal = -1
        Dim wPLUX() As Decimal = Nothing
        Dim wDESCRIPCIONX() As String = Nothing
        For Each wdrVentas In wtVentas.Select("", "PLU")
            If wdrVentas.PLU = wPLUActual Then
                Continue For
            Else
                wPLUActual = wdrVentas.PLU
                wundices = wundices + 1
                ' The first article creates one-element arrays, and each later article grows them
                ' by one while keeping earlier entries.
                If wundices = 0 Then
                    ReDim wPLUX(0)
                    ReDim wDESCRIPCIONX(0)
                Else
                    ReDim Preserve wPLUX(wundices)
                    ReDim Preserve wDESCRIPCIONX(wundices)
                End If
                wPLUX(wundices) = wPLUActual
                wDESCRIPCIONX(wundices) = wdrVentas.Descripcion
            End If
        Next

        'Sacamos el importe y las unidades de compra actual y de venta con descuentos y recargos
        Dim wImpVenta As Decimal = 0
        Dim wImpCompra As Decimal = 0

        Dim wsubLinea As Decimal = 0
        Dim wExisteMarca As Boolean = False

        Dim wImpVentaPorCompraPorMarca As Decimal = 0

        Dim walias As Decimal
        Dim waliassubfam As Decimal
        Dim wLineaSubFam As Decimal
        Dim wValorConIva As Decimal

        ' In VB the bound is the upper index, so each array has slots 0 to the pair count; slot 0
        ' stays unused because Linea starts at 1.
        Dim wArrayMarcaVenta(CInt(wndexSubLinea)) As Decimal
        Dim wArrayMarcaVentaCoste(CInt(wndexSubLinea)) As Decimal
        Dim wArrayMarcaUPC(CInt(wndexSubLinea)) As Decimal
        Dim wArrayMarcaPMC(CInt(wndexSubLinea)) As Decimal

        ' A single zClsDinero instance is reused for every cost conversion in the loop.
        Dim zClsDin As New CapaUtil.zClsDinero(zDecimales.TipoRedondeo.CalculoPreciso)

        'Calculamos que hay de temporada y de fuera de temporada para todos los articulos
        For wi As Integer = 0 To wundices
            ' Gathers all sales lines of one article and adds them into the accumulators, which
            ' hold only that article's figures.
            For Each wdrVentas In wtVentas.Select("PLU = " & wPLUX(wi))
                ' A line counts as in-season when its trimmed Temporada equals its trimmed
                ' Temporada_Activa, otherwise as out-of-season; both count towards the total sold.
                If wdrVentas.Temporada.Trim = wdrVentas.Temporada_Activa.Trim Then
                    wImpVenta = wImpVenta + wdrVentas.Total_Con_Rec_Dto
                Else
                    wImpCompra = wImpCompra + wdrVentas.Total_Con_Rec_Dto

                End If
                ' Unit cost goes through Asignar and ValorConIva and is then multiplied by the
                ' line's units; PMC below is handled the same way.
                zClsDin.Asignar(wdrVentas.UPC, 21, False, 0)
                wValorConIva = zClsDin.ValorConIva

                wUPCMarca = wUPCMarca + (wValorConIva * wdrVentas.Unidades)

                zClsDin.Asignar(wdrVentas.PMC, 21, False, 0)
                wValorConIva = zClsDin.ValorConIva

                wPMCMarca = wPMCMarca + (wValorConIva * wdrVentas.Unidades)

                ' After the loop these hold the brand and subfamily of the article's last sales
                ' line.
                walias = wdrVentas.Codigo_Marca
                waliassubfam = wdrVentas.CodSubfamilia
                wExisteMarca = True
            Next

            ' Set only when the article had at least one sales line.
            If wExisteMarca Then
                ' Looks up the Linea of this article's brand/subfamily pair so the article row and
                ' the accumulators point to the right subfamily row.
                For Each wfilaupdate As DsEstadisticaEspecial.DtSubFamiliaTresRow In SpecialStatisticsDataSet.DtSubFamiliaTres.Select("Marca = " & walias)
                    If wfilaupdate.SubFamilia = waliassubfam Then
                        wLineaSubFam = wfilaupdate.Linea
                    End If
                Next

                Dim wDiferenciaUPC As Decimal
                Dim wDiferenciaPMC As Decimal
                Dim wBeneficioUPC As Decimal = 0
                Dim wBeneficioPMC As Decimal = 0
                ' Profit is the total sold minus cost, and the percentage is that profit over the
                ' total sold. For example, 80 in-season plus 20 out-of-season with a PMC cost of
                ' 60 gives 40 and 40%. When the total is zero, the percentage stays 0 to avoid
                ' dividing by zero.
                wImpVentaPorCompraPorMarca = wImpVenta + wImpCompra
                wDiferenciaPMC = wImpVentaPorCompraPorMarca - wPMCMarca
                If Not wImpVentaPorCompraPorMarca = 0 Then
                    wBeneficioPMC = (wDiferenciaPMC / wImpVentaPorCompraPorMarca) * 100
                End If
                wDiferenciaUPC = wImpVentaPorCompraPorMarca - wUPCMarca
                If Not wImpVentaPorCompraPorMarca = 0 Then
                    wBeneficioUPC = (wDiferenciaUPC / wImpVentaPorCompraPorMarca) * 100
                End If
                ' SubLinea numbers the article rows 1, 2, 3… across the whole report in PLU order.
                wsubLinea = wsubLinea + 1

                'Guardamos en la tabla de artículos para generar el informe
                Dim wdtrSubFamilia As DsEstadisticaEspecial.DtArticulosTresRow
                wdtrSubFamilia = SpecialStatisticsDataSet.DtArticulosTres.NewDtArticulosTresRow
                wdtrSubFamilia.Marca = walias
                wdtrSubFamilia.Linea = wLineaSubFam
                wdtrSubFamilia.SubFamilia = waliassubfam
                wdtrSubFamilia.SubLinea = wsubLinea
                wdtrSubFamilia.Articulo = wPLUX(wi)
                wdtrSubFamilia.Descripcion = wDESCRIPCIONX(wi)
                wdtrSubFamilia.ImpTemporadaArticulo = wImpVenta
                wdtrSubFamilia.ImpFueraTemporadaArticulo = wImpCompra
                wdtrSubFamilia.UPC_Articulo = wUPCMarca
                wdtrSubFamilia.PMC_Articulo = wPMCMarca
                wdtrSubFamilia.PorcenBenefUPC_Articulo = wBeneficioUPC
                wdtrSubFamilia.ImpBenefUPC_Articulo = wDiferenciaUPC
                wdtrSubFamilia.PorcenBenefPMC_Articulo = wBeneficioPMC
                wdtrSubFamilia.ImpBenefPMC_Articulo = wDiferenciaPMC
                SpecialStatisticsDataSet.DtArticulosTres.AddDtArticulosTresRow(wdtrSubFamilia)
                wExisteMarca = False

                ' These arrays are indexed by the Linea of the brand's subfamily row, so the same
                ' subfamily under two brands keeps two totals.
                wArrayMarcaVenta(CInt(wLineaSubFam)) += wImpVenta
                wArrayMarcaVentaCoste(CInt(wLineaSubFam)) += wImpCompra
                wArrayMarcaUPC(CInt(wLineaSubFam)) += wUPCMarca
                wArrayMarcaPMC(CInt(wLineaSubFam)) += wPMCMarca

            End If
            ' Reset after every article, whether or not a row was written, so no amount carries
            ' into the next PLU.
            wImpVenta = 0
            wImpCompra = 0
            wUPCMarca = 0
            wPMCMarca = 0
        Next

        'Totales de las subfamilias, y de las marcas con los de sus subfamilias
        For Each wfilaSubFam As DsEstadisticaEspecial.DtSubFamiliaTresRow In SpecialStatisticsDataSet.DtSubFamiliaTres
            wfilaSubFam.ImpTemporadaSubFam = wArrayMarcaVenta(CInt(wfilaSubFam.Linea))
            wfilaSubFam.ImpFueraTemporadaSubFam = wArrayMarcaVentaCoste(CInt(wfilaSubFam.Linea))
            wfilaSubFam.UPC_SubFam = wArrayMarcaUPC(CInt(wfilaSubFam.Linea))
            wfilaSubFam.PMC_SubFam = wArrayMarcaPMC(CInt(wfilaSubFam.Linea))
            wImpVentaPorCompraPorMarca = wfilaSubFam.ImpTemporadaSubFam + wfilaSubFam.ImpFueraTemporadaSubFam
            wfilaSubFam.ImpBenefPMC_SubFam = wImpVentaPorCompraPorMarca - wfilaSubFam.PMC_SubFam
            ' When the total sold is zero, the percentages keep the 0 set when the row was
            ' created.
            If Not wImpVentaPorCompraPorMarca = 0 Then wfilaSubFam.PorcenBenefPMC_SubFam = (wfilaSubFam.ImpBenefPMC_SubFam / wImpVentaPorCompraPorMarca) * 100
            wfilaSubFam.ImpBenefUPC_SubFam = wImpVentaPorCompraPorMarca - wfilaSubFam.UPC_SubFam
            If Not wImpVentaPorCompraPorMarca = 0 Then wfilaSubFam.PorcenBenefUPC_SubFam = (wfilaSubFam.ImpBenefUPC_SubFam / wImpVentaPorCompraPorMarca) * 100
        Next
        ' Brand totals are the sums of their subfamily rows, reached through the typed dataset
        ' relation. The += works because the brand columns were created as zero.
        For Each wfilaMarca As DsEstadisticaEspecial.DtMarcaTresRow In SpecialStatisticsDataSet.DtMarcaTres
            For Each wfilaSubFam In wfilaMarca.GetDtSubFamiliaTresRows()
                wfilaMarca.ImpTemporadaMarca += wfilaSubFam.ImpTemporadaSubFam
                wfilaMarca.ImpFueraTemporadaMarca += wfilaSubFam.ImpFueraTemporadaSubFam
                wfilaMarca.UPC_Marca += wfilaSubFam.UPC_SubFam
                wfilaMarca.PMC_Marca += wfilaSubFam.PMC_SubFam
            Next
            wImpVentaPorCompraPorMarca = wfilaMarca.ImpTemporadaMarca + wfilaMarca.ImpFueraTemporadaMarca
            wfilaMarca.ImpBenefPMC_Marca = wImpVentaPorCompraPorMarca - wfilaMarca.PMC_Marca
            If Not wImpVentaPorCompraPorMarca = 0 Then wfilaMarca.PorcenBenefPMC_Marca = (wfilaMarca.ImpBenefPMC_Marca / wImpVentaPorCompraPorMarca) * 100
            wfilaMarca.ImpBenefUPC_Marca = wImpVentaPorCompraPorMarca - wfilaMarca.UPC_Marca
            If Not wImpVentaPorCompraPorMarca = 0 Then wfilaMarca.PorcenBenefUPC_Marca = (wfilaMarca.ImpBenefUPC_Marca / wImpVentaPorCompraPorMarca) * 100
        Next

        ' Marks every added row as unchanged so the tables hold no pending changes once the report
        ' is built.
        SpecialStatisticsDataSet.DtMarcaTres.AcceptChanges()
        SpecialStatisticsDataSet.DtSubFamiliaTres.AcceptChanges()
        SpecialStatisticsDataSet.DtArticulosTres.AcceptChanges()

        'Se pasa a lo que el grid necesita
        Me.FinProceso()
    End Sub
    ''' <summary>
    ''' Sets a two-decimal Excel number format on each column whose key appears below. Any other
    ''' column keeps the exporter's default format, so a new amount column needs its key added here.
    ''' </summary>
    Private Sub FormatExcelColumn(ByVal sender As Object, ByVal e As InitializeColumnEventArgs)
        ' Keys are matched one by one; a key listed twice just sets the same format again.
        If e.Column.Key = "UniVenta_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpVenta_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefUPC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefUPC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefPMC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefPMC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UniVenta_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpVenta_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefUPC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefUPC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefPMC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefPMC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UniVenta_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpVenta_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefUPC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefUPC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefPMC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefPMC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        ' These keys are not column names that BuildBrandSubFamilyReport fills; they are formatted
        ' only if the exported grid has such columns.
        If e.Column.Key = "UdsCompra" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPC" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UdsVenta" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpVenta" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "StockActual" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UdsCompraSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPCSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMCSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UdsVentaSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpVentaSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "StockActualSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UdsCompraArt" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPCArt" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMCArt" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UdsVentaArt" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpVentaArt" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "StockActualArt" Then
            e.ExcelFormatStr = "0.00"
        End If


        ' From here, the keys match the brand, subfamily and article total columns that
        ' BuildBrandSubFamilyReport fills.
        If e.Column.Key = "ImpTemporadaMarca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpFueraTemporadaMarca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefUPC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefUPC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefPMC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefPMC_Marca" Then
            e.ExcelFormatStr = "0.00"
        End If

        If e.Column.Key = "ImpTemporadaSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpFueraTemporadaSubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefUPC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefUPC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefPMC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefPMC_SubFam" Then
            e.ExcelFormatStr = "0.00"
        End If

        ' Article-level amount and percentage columns of DtArticulosTres.
        If e.Column.Key = "ImpTemporadaArticulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpFueraTemporadaArticulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "UPC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefUPC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefUPC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PMC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "ImpBenefPMC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
        If e.Column.Key = "PorcenBenefPMC_Articulo" Then
            e.ExcelFormatStr = "0.00"
        End If
    End Sub

#End Region
End Class
