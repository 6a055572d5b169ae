' Builds a per-product comparison of units and net amounts between two date periods, with a
' percentage deviation for each. When invoicing is enabled it loads invoiced delivery-note lines.
' It always loads ticket lines. Each source is grouped per product and date. Four passes then run
' in a fixed order: invoiced products, plain ticket products merged into the matching invoiced
' rows, combined lines by base PLU, and combined lines by auxiliary PLU. All results end up in
' dtProcesar, which is bound to the listing. Every pass reuses the same local arrays and
' accumulators, so each one resets them before it starts.
Imports CapaUtil

Partial Public Class SalesReports2

    ''' <summary>
    ''' Listing that gets its inputs from the inherited parameter helpers ParametroSQL,
    ''' ParametroDate and AsignarParametro, and its output through EnlazarListado.
    ''' </summary>
    Public Class PluComparisonReport
        Inherits ParameterListing

        ''' <summary>
        ''' Queries both sources, then does the four passes over the loaded tables. Each pass first
        ''' builds a distinct list of product codes from rows sorted by that code. It then filters
        ''' the table again per code and splits the rows between the two periods.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' Invoiced lines, one row per article, invoice date, VAT percent, surcharge percent
            ' and series VAT flag. This table stays empty when invoicing is off.
            Dim dtPLU As New DsListados.DtComparativaPLUDataTable
            Dim fila As DsListados.DtComparativaPLURow

            ' Ticket lines, one row per date, PLU, VAT flag, description and combined-auxiliary
            ' PLU. It is shared by the plain pass and both combined passes.
            Dim dtPLUTic As New DsListados.DtComparativaPLUTicDataTable
            Dim filaTic As DsListados.DtComparativaPLUTicRow

            ' Final rows handed to the listing. Numerico1 holds the PLU, Numerico2/3 the units of
            ' periods 1/2, Numerico5/6 the amounts, Numerico7/8 the unit and amount deviations,
            ' and Cadena1 the description.
            Dim dtProcesar As New DsInformes.GeneralDataTable
            ' Rows for combined lines keyed by base PLU; they are copied into dtProcesar only at
            ' the end.
            Dim dtHojaFacturado As New DsInformes.GeneralDataTable
            ' Rows for combined lines keyed by auxiliary PLU; they are also copied into dtProcesar
            ' only at the end.
            Dim dtHojaTicket As New DsInformes.GeneralDataTable
            Dim filaGeneral As DsInformes.GeneralRow

            ' Set per ticket PLU to record whether an invoiced row for the same PLU absorbed its
            ' figures.
            Dim incluyeTicket As Boolean = False

            'Leemos los datos de la tabla de albaranesVenta
            Dim Condicion As String = ""
            ' Bracketed because Select is a Visual Basic keyword.
            Dim [Select] As String = ""
            Dim Consulta As String = ""
            ' Lists exactly the non-aggregated columns of [Select], which the SUM columns need in
            ' order to group.
            Dim ConsultaAgrupada As String

            'Facturado
            If AppConfiguration.TieneFacturacion() Then
                ' The date filter spans FechaInicial to FechaFinal2, so one query loads both
                ' periods. Rows dated between FechaFinal and FechaInicial2 are loaded but later
                ' ignored. Only invoiced headers and active articles are kept.
                Condicion = "AlbaranesVenta_Lineas.Serie >= " & ParametroSQL("SerieInicial") & " AND AlbaranesVenta_Lineas.Serie <= " & ParametroSQL("SerieFinal") & _
                         " AND AlbaranesVenta_Cabecera.Fecha_Factura >= " & ParametroSQL("FechaInicial") & " AND AlbaranesVenta_Cabecera.Fecha_Factura <= " & ParametroSQL("FechaFinal2") & _
                         " AND AlbaranesVenta_Lineas.Articulo >= " & ParametroSQL("PluInicial") & " AND AlbaranesVenta_Lineas.Articulo <= " & ParametroSQL("PluFinal") & _
                         " AND Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal") & _
                         " AND AlbaranesVenta_Cabecera.Facturado = 'True' AND Articulos.Articulo_Inactivo='False'"

                [Select] = "AlbaranesVenta_Lineas.Articulo, SUM(AlbaranesVenta_Lineas.Unidades) AS Unidades, SUM(AlbaranesVenta_Lineas.Total) AS Total, AlbaranesVenta_Cabecera.Fecha_Factura, Articulos.Descripcion, AlbaranesVenta_Lineas.Porcen_Iva, AlbaranesVenta_Lineas.Porcen_Recargo, Series.Iva_Incluidor_Venta"

                Consulta = "AlbaranesVenta_Cabecera INNER JOIN AlbaranesVenta_Lineas ON AlbaranesVenta_Cabecera.Serie = AlbaranesVenta_Lineas.Serie AND AlbaranesVenta_Cabecera.Num_Albaran = AlbaranesVenta_Lineas.Num_Albaran INNER JOIN Series ON AlbaranesVenta_Lineas.Serie = Series.Serie INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo = Articulos.Codigo"

                ConsultaAgrupada = "AlbaranesVenta_Lineas.Articulo, AlbaranesVenta_Cabecera.Fecha_Factura, Articulos.Descripcion, AlbaranesVenta_Lineas.Porcen_Iva, AlbaranesVenta_Lineas.Porcen_Recargo, Series.Iva_Incluidor_Venta"

                ' Runs with the article as the sort column; the passes below sort again anyway
                ' through DataTable.Select.
                Ta.FillMasivo(dtPLU, [Select], Consulta, Condicion, "Articulo", False, True, ConsultaAgrupada)
            End If


            'Leemos los datos de la tabla de documentosLineas
            Condicion = "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & _
                         " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal2") & _
                         " AND Documentos_Lineas.PLU >= " & ParametroSQL("PluInicial") & " AND Documentos_Lineas.PLU <= " & ParametroSQL("PluFinal") & _
                         " AND Articulos.Cod_Depto_Venta >= " & ParametroSQL("DeparInicial") & " AND Articulos.Cod_Depto_Venta <= " & ParametroSQL("DeparFinal") & _
                         " AND Articulos.Articulo_Inactivo='False'"

            ' Three separate totals are summed: the whole line, and the base and auxiliary parts
            ' used by the combined passes.
            [Select] = "Documentos_Lineas.Fecha, Documentos_Lineas.PLU, SUM(Documentos_Lineas.Unidades) AS Unidades, Documentos_Lineas.IVA_Incluido, Articulos.Descripcion, " & _
                         "Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, " & _
                         "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

            Consulta = "Documentos_Lineas INNER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"

            ConsultaAgrupada = "Documentos_Lineas.Fecha, Documentos_Lineas.PLU, Documentos_Lineas.IVA_Incluido, Articulos.Descripcion, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar"

            ' Loaded regardless of the invoicing setting, so ticket sales are always compared.
            Ta.FillMasivo(dtPLUTic, [Select], Consulta, Condicion, "PLU", False, True, ConsultaAgrupada)


            ' MatrizPLU and MatrizDescripcion are parallel arrays, one entry per distinct product.
            ' IndicePLU is the last filled index, and -1 means empty.
            Dim MatrizPLU() As Decimal = Nothing
            Dim MatrizDescripcion() As String = Nothing
            Dim IndicePLU As Integer = -1
            ' Starts at -1 so the first row opens a new entry, unless its code is itself -1.
            Dim PLUAnterior As Decimal = -1
            Dim Numeros As Decimal
            Dim Periodo1Unidades, Periodo1Total, ImporteIva As Decimal
            Dim Periodo1TotalBase As Decimal
            Dim Periodo2Unidades, Periodo2Total As Decimal
            Dim Periodo2TotalBase As Decimal
            Dim ZDinero As zClsDinero
            Dim DiferenciaUnidades, DiferenciaImporte As Decimal
            Dim Acumulador As Decimal

            Dim aux As Integer

            ' Sorting by Articulo makes equal articles adjacent, so comparing with the previous
            ' code is enough to collect each article once.
            Dim lineas() As DataRow = dtPLU.Select("", "Articulo")

            For Each fila In lineas

                If fila.Articulo <> PLUAnterior Then
                    PLUAnterior = fila.Articulo
                    IndicePLU += 1
                    ' The first entry allocates the arrays; later entries grow them by one and
                    ' keep the existing values.
                    If IndicePLU = 0 Then
                        ReDim MatrizPLU(0)
                        ReDim MatrizDescripcion(0)
                    Else
                        ReDim Preserve MatrizPLU(IndicePLU)
                        ReDim Preserve MatrizDescripcion(IndicePLU)
                    End If
                    MatrizPLU(IndicePLU) = PLUAnterior
                    ' The description comes from the first row of the article; a null description
                    ' becomes an empty string.
                    If Not fila.IsDescripcionNull() Then
                        MatrizDescripcion(IndicePLU) = fila.Descripcion
                    Else
                        MatrizDescripcion(IndicePLU) = ""
                    End If
                End If
            Next

            Periodo1TotalBase = 0
            ImporteIva = 0
            Periodo2TotalBase = 0
            Acumulador = 0
            DiferenciaUnidades = 0
            DiferenciaImporte = 0
            Numeros = 0
            ' A single money helper in precise-rounding mode is reused for every row through
            ' Asignar.
            ZDinero = New zClsDinero(zDecimales.TipoRedondeo.CalculoPreciso)
            Periodo1Total = 0
            Periodo2Total = 0
            Periodo1Unidades = 0
            Periodo2Unidades = 0

            ' With no invoiced rows IndicePLU stays -1, so this loop runs zero times and the
            ' Nothing arrays are never indexed.
            For aux = 0 To IndicePLU
                ' Fetches every grouped row of this article across dates and VAT rates, so each
                ' row is one day at one tax setting.
                Dim lineas2() As DataRow = dtPLU.Select("Articulo = " & MatrizPLU(aux))
                For Each fila In lineas2
                    ' The period-1 test is checked first. If the periods overlap, a row inside
                    ' both counts only for period 1, and a row in neither is skipped.
                    If fila.Fecha_Factura >= ParametroDate("FechaInicial") AndAlso fila.Fecha_Factura <= ParametroDate("FechaFinal") Then
                        'Fecha inicial-final del periodo origen
                        Periodo1Unidades += fila.Unidades
                        ' For series whose prices include VAT, the VAT and surcharge that the
                        ' helper derives from the line total are subtracted. That keeps both
                        ' periods comparable as net amounts.
                        If fila.Iva_Incluidor_Venta = True Then
                            'Iva incluido
                            ZDinero.Asignar(fila.Total, fila.Porcen_Iva, True, fila.Porcen_Recargo)
                            ImporteIva = ZDinero.ValorIva + ZDinero.ValorRE
                            Periodo1Total += fila.Total - ImporteIva
                        Else
                            Periodo1Total += fila.Total
                        End If
                    ElseIf fila.Fecha_Factura >= ParametroDate("FechaInicial2") AndAlso fila.Fecha_Factura <= ParametroDate("FechaFinal2") Then
                        'Fecha inicial-final del periodo destino
                        Periodo2Unidades += fila.Unidades
                        If fila.Iva_Incluidor_Venta = True Then
                            'Iva incluido
                            ZDinero.Asignar(fila.Total, fila.Porcen_Iva, True, fila.Porcen_Recargo)
                            ImporteIva = ZDinero.ValorIva + ZDinero.ValorRE
                            Periodo2Total += fila.Total - ImporteIva
                        Else
                            Periodo2Total += fila.Total
                        End If
                    End If
                Next
                ' Only articles with units in at least one period produce a row; an article with
                ' amounts but zero units in both periods is left out.
                If Periodo1Unidades <> 0 Or Periodo2Unidades <> 0 Then
                    'DESVIACION UNIDADES
                    If Periodo1Unidades = 0 AndAlso Periodo2Unidades = 0 Then
                        DiferenciaUnidades = 0
                    End If
                    If Periodo2Unidades = 0 AndAlso Periodo1Unidades <> 0 Then
                        DiferenciaUnidades = 0
                    End If
                    If Periodo2Unidades <> 0 AndAlso Periodo1Unidades = 0 Then
                        DiferenciaUnidades = 100
                    End If
                    If Periodo1Unidades <> 0 AndAlso Periodo2Unidades <> 0 Then
                        ' Relative change in percent. For example, 40 units then 50 units gives
                        ' (50/40 - 1) * 100 = 25, and 50 then 40 gives -20. A rise from zero is
                        ' reported as 100, and a drop to zero as 0.
                        DiferenciaUnidades = ((Periodo2Unidades / Periodo1Unidades) - 1) * 100
                    End If

                    'DESVIACION IMPORTE
                    If Periodo1Total = 0 AndAlso Periodo2Total = 0 Then
                        DiferenciaImporte = 0
                    End If
                    If Periodo2Total = 0 AndAlso Periodo1Total <> 0 Then
                        DiferenciaImporte = 0
                    End If
                    If Periodo2Total <> 0 AndAlso Periodo1Total = 0 Then
                        DiferenciaImporte = 100
                    End If
                    If Periodo1Total <> 0 AndAlso Periodo2Total <> 0 Then
                        ' The same rule applies to amounts. For example, 200 then 150 gives
                        ' (150/200 - 1) * 100 = -25.
                        DiferenciaImporte = ((Periodo2Total / Periodo1Total) - 1) * 100
                    End If

                    Numeros += 1
                    ' Numeros numbers the rows of dtProcesar in insertion order. The minimum date
                    ' fills the unused date column, and the trailing zeros and empty strings fill
                    ' unused columns.
                    dtProcesar.AddGeneralRow(Numeros, zSQL.FechaMinima(), MatrizPLU(aux), Periodo1Unidades, Periodo2Unidades, 0, Periodo1Total, Periodo2Total, DiferenciaUnidades, DiferenciaImporte, 0, 0, 0, 0, 0, 0, 0, MatrizDescripcion(aux), "", "", "", "", "", "", "", "", "")
                End If
                ' The accumulators are reset per article; without this, the next article would
                ' inherit this article's sums.
                ImporteIva = 0
                Periodo1Total = 0
                Periodo2Total = 0
                Periodo1Unidades = 0
                Periodo2Unidades = 0
            Next


            ' Clears the invoiced list so the ticket pass builds its own list from scratch.
            IndicePLU = -1
            PLUAnterior = -1
            MatrizPLU = Nothing
            MatrizDescripcion = Nothing

            Dim lineasTickets() As DataRow = dtPLUTic.Select("", "PLU")

            For Each filaTic In lineasTickets

                ' Only non-combined lines (PLU_Aux_Combinado <= 0) define plain ticket products.
                ' Combined rows in between do not change PLUAnterior, so deduplication still
                ' holds.
                If filaTic.PLU <> PLUAnterior AndAlso filaTic.PLU_Aux_Combinado <= 0 Then
                    PLUAnterior = filaTic.PLU
                    IndicePLU += 1
                    If IndicePLU = 0 Then
                        ReDim MatrizPLU(0)
                        ReDim MatrizDescripcion(0)
                    Else
                        ReDim Preserve MatrizPLU(IndicePLU)
                        ReDim Preserve MatrizDescripcion(IndicePLU)
                    End If
                    MatrizPLU(IndicePLU) = PLUAnterior
                    If Not filaTic.IsDescripcionNull() Then
                        MatrizDescripcion(IndicePLU) = filaTic.Descripcion
                    Else
                        MatrizDescripcion(IndicePLU) = ""
                    End If
                End If

            Next

            For aux = 0 To IndicePLU
                ' Excludes combined lines, so combined sales of the same PLU are counted only in
                ' the combined passes.
                Dim lineas2() As DataRow = dtPLUTic.Select("PLU = " & MatrizPLU(aux) & " AND PLU_Aux_Combinado <= 0 ")
                For Each filaTic In lineas2

                    If filaTic.Fecha >= ParametroDate("FechaInicial") AndAlso filaTic.Fecha <= ParametroDate("FechaFinal") Then
                        'Fecha inicial-final del periodo origen
                        Periodo1Unidades += filaTic.Unidades
                        ' The ticket line total is taken as is, with no VAT split as in the
                        ' invoiced pass.
                        Periodo1Total += filaTic.Total_Con_Rec_Dto
                    ElseIf filaTic.Fecha >= ParametroDate("FechaInicial2") AndAlso filaTic.Fecha <= ParametroDate("FechaFinal2") Then
                        'Fecha inicial-final del periodo destino
                        Periodo2Unidades += filaTic.Unidades
                        Periodo2Total += filaTic.Total_Con_Rec_Dto
                    End If

                Next

                incluyeTicket = False

                If Periodo1Unidades <> 0 Or Periodo2Unidades <> 0 Then

                    'Comprobamos si existe plu de facturación para acumularle la cantidades y la desviacion
                    For Each filaGeneral In dtProcesar.Select("Numerico1 = " & MatrizPLU(aux))

                        'Acumulamos cantidades
                        Periodo1TotalBase = Periodo1Unidades + filaGeneral.Numerico2
                        ' Deviation is computed on the merged figures. For example, invoiced units
                        ' 10 and 20 plus ticket units 30 and 30 give 40 and 50, which is a 25
                        ' percent deviation.
                        Periodo2TotalBase = Periodo2Unidades + filaGeneral.Numerico3

                        'DESVIACION UNIDADES
                        If Periodo1TotalBase = 0 AndAlso Periodo2TotalBase = 0 Then
                            DiferenciaUnidades = 0
                        End If
                        If Periodo2TotalBase = 0 AndAlso Periodo1TotalBase <> 0 Then
                            DiferenciaUnidades = 0
                        End If
                        If Periodo2TotalBase <> 0 AndAlso Periodo1TotalBase = 0 Then
                            DiferenciaUnidades = 100
                        End If
                        If Periodo1TotalBase <> 0 AndAlso Periodo2TotalBase <> 0 Then
                            DiferenciaUnidades = ((Periodo2TotalBase / Periodo1TotalBase) - 1) * 100
                        End If

                        'Acumulamos importes
                        Periodo1TotalBase = Periodo1Total + filaGeneral.Numerico5
                        ' Periodo1TotalBase and Periodo2TotalBase are reused here for amounts
                        ' after serving for units, so the unit deviation must already be computed.
                        Periodo2TotalBase = Periodo2Total + filaGeneral.Numerico6

                        'DESVIACION IMPORTE
                        If Periodo1TotalBase = 0 AndAlso Periodo2TotalBase = 0 Then
                            DiferenciaImporte = 0
                        End If
                        If Periodo2TotalBase = 0 AndAlso Periodo1TotalBase <> 0 Then
                            DiferenciaImporte = 0
                        End If
                        If Periodo2TotalBase <> 0 AndAlso Periodo1TotalBase = 0 Then
                            DiferenciaImporte = 100
                        End If
                        If Periodo1TotalBase <> 0 AndAlso Periodo2TotalBase <> 0 Then
                            DiferenciaImporte = ((Periodo2TotalBase / Periodo1TotalBase) - 1) * 100
                        End If

                        ' The row is updated only after both deviations are computed from its old
                        ' values; updating it first would count the ticket figures twice.
                        filaGeneral.Numerico2 += Periodo1Unidades
                        filaGeneral.Numerico3 += Periodo2Unidades
                        filaGeneral.Numerico5 += Periodo1Total
                        filaGeneral.Numerico6 += Periodo2Total
                        filaGeneral.Numerico7 = DiferenciaUnidades
                        filaGeneral.Numerico8 = DiferenciaImporte

                        incluyeTicket = True
                    Next

                    'No exite producto de facturación
                    If Not incluyeTicket Then

                        'DESVIACION UNIDADES
                        If Periodo1Unidades = 0 AndAlso Periodo2Unidades = 0 Then
                            DiferenciaUnidades = 0
                        End If
                        If Periodo2Unidades = 0 AndAlso Periodo1Unidades <> 0 Then
                            DiferenciaUnidades = 0
                        End If
                        If Periodo2Unidades <> 0 AndAlso Periodo1Unidades = 0 Then
                            DiferenciaUnidades = 100
                        End If
                        If Periodo1Unidades <> 0 AndAlso Periodo2Unidades <> 0 Then
                            DiferenciaUnidades = ((Periodo2Unidades / Periodo1Unidades) - 1) * 100
                        End If

                        'DESVIACION IMPORTE
                        If Periodo1Total = 0 AndAlso Periodo2Total = 0 Then
                            DiferenciaImporte = 0
                        End If
                        If Periodo2Total = 0 AndAlso Periodo1Total <> 0 Then
                            DiferenciaImporte = 0
                        End If
                        If Periodo2Total <> 0 AndAlso Periodo1Total = 0 Then
                            DiferenciaImporte = 100
                        End If
                        If Periodo1Total <> 0 AndAlso Periodo2Total <> 0 Then
                            DiferenciaImporte = ((Periodo2Total / Periodo1Total) - 1) * 100
                        End If

                        Numeros += 1
                        dtProcesar.AddGeneralRow(Numeros, zSQL.FechaMinima(), MatrizPLU(aux), Periodo1Unidades, Periodo2Unidades, 0, Periodo1Total, Periodo2Total, DiferenciaUnidades, DiferenciaImporte, 0, 0, 0, 0, 0, 0, 0, MatrizDescripcion(aux), "", "", "", "", "", "", "", "", "")

                    End If
                End If

                ' The reset also runs when the PLU was skipped, so a product with no units cannot
                ' leak amounts into the next one.
                Periodo1Unidades = 0
                Periodo2Unidades = 0
                Periodo1Total = 0
                Periodo2Total = 0

            Next

            'Leemos los Combinados
            Acumulador = 0
            ' Starts the pass over combined lines, keyed by their base PLU.
            IndicePLU = -1
            PLUAnterior = -1
            MatrizPLU = Nothing
            MatrizDescripcion = Nothing

            Dim lineasTickets2() As DataRow = dtPLUTic.Select("", "PLU")

            For Each filaTic In lineasTickets2

                ' Only lines with an auxiliary PLU qualify; each distinct base PLU among them
                ' opens one entry.
                If filaTic.PLU <> PLUAnterior AndAlso filaTic.PLU_Aux_Combinado > 0 Then
                    PLUAnterior = filaTic.PLU
                    IndicePLU += 1
                    If IndicePLU = 0 Then
                        ReDim MatrizPLU(0)
                        ReDim MatrizDescripcion(0)
                    Else
                        ReDim Preserve MatrizPLU(IndicePLU)
                        ReDim Preserve MatrizDescripcion(IndicePLU)
                    End If
                    MatrizPLU(IndicePLU) = PLUAnterior
                    ' The label comes from the base description of the first row seen for that
                    ' PLU.
                    MatrizDescripcion(IndicePLU) = filaTic.Descripcion_Base & " (Combinado)"
                End If

            Next

            ' Unlike the earlier passes, every listed PLU gets a row, even when all its lines fall
            ' outside both periods and both figures are zero.
            For aux = 0 To IndicePLU
                Dim lineas2() As DataRow = dtPLUTic.Select("PLU = " & MatrizPLU(aux) & " AND PLU_Aux_Combinado > 0 ")
                For Each filaTic In lineas2

                    If filaTic.Fecha >= ParametroDate("FechaInicial") AndAlso filaTic.Fecha <= ParametroDate("FechaFinal") Then
                        'Fecha inicial-final del periodo origen
                        Periodo1Unidades += filaTic.Unidades
                        ' Only the base part of the combined amount is credited to the base PLU.
                        Periodo1Total += filaTic.Total_Base_Comb_Con_Rec_Dto
                    ElseIf filaTic.Fecha >= ParametroDate("FechaInicial2") AndAlso filaTic.Fecha <= ParametroDate("FechaFinal2") Then
                        'Fecha inicial-final del periodo destino
                        Periodo2Unidades += filaTic.Unidades
                        Periodo2Total += filaTic.Total_Base_Comb_Con_Rec_Dto
                    End If

                Next

                'DESVIACION UNIDADES
                If Periodo1Unidades = 0 AndAlso Periodo2Unidades = 0 Then
                    DiferenciaUnidades = 0
                End If
                If Periodo2Unidades = 0 AndAlso Periodo1Unidades <> 0 Then
                    DiferenciaUnidades = 0
                End If
                If Periodo2Unidades <> 0 AndAlso Periodo1Unidades = 0 Then
                    DiferenciaUnidades = 100
                End If
                If Periodo1Unidades <> 0 AndAlso Periodo2Unidades <> 0 Then
                    DiferenciaUnidades = ((Periodo2Unidades / Periodo1Unidades) - 1) * 100
                End If

                'DESVIACION IMPORTE
                If Periodo1Total = 0 AndAlso Periodo2Total = 0 Then
                    DiferenciaImporte = 0
                End If
                If Periodo2Total = 0 AndAlso Periodo1Total <> 0 Then
                    DiferenciaImporte = 0
                End If
                If Periodo2Total <> 0 AndAlso Periodo1Total = 0 Then
                    DiferenciaImporte = 100
                End If
                If Periodo1Total <> 0 AndAlso Periodo2Total <> 0 Then
                    DiferenciaImporte = ((Periodo2Total / Periodo1Total) - 1) * 100
                End If

                Acumulador += 1
                ' Acumulador numbers this sheet on its own; the numbers are not carried into
                ' dtProcesar.
                dtHojaFacturado.AddGeneralRow(Acumulador, zSQL.FechaMinima(), MatrizPLU(aux), Periodo1Unidades, Periodo2Unidades, 0, Periodo1Total, Periodo2Total, DiferenciaUnidades, DiferenciaImporte, 0, 0, 0, 0, 0, 0, 0, MatrizDescripcion(aux), "", "", "", "", "", "", "", "", "")

                Periodo1Unidades = 0
                Periodo2Unidades = 0
                Periodo1Total = 0
                Periodo2Total = 0

            Next

            Acumulador = 0
            IndicePLU = -1
            PLUAnterior = -1
            MatrizPLU = Nothing
            MatrizDescripcion = Nothing

            ' Sorted by the auxiliary PLU so equal auxiliary codes are adjacent for deduplication.
            Dim lineasTickets3() As DataRow = dtPLUTic.Select("", "PLU_Aux_Combinado")

            For Each filaTic In lineasTickets3

                ' Checks the positive code first, so plain lines are never listed here.
                If filaTic.PLU_Aux_Combinado > 0 AndAlso filaTic.PLU_Aux_Combinado <> PLUAnterior Then
                    PLUAnterior = filaTic.PLU_Aux_Combinado
                    IndicePLU += 1
                    If IndicePLU = 0 Then
                        ReDim MatrizPLU(0)
                        ReDim MatrizDescripcion(0)
                    Else
                        ReDim Preserve MatrizPLU(IndicePLU)
                        ReDim Preserve MatrizDescripcion(IndicePLU)
                    End If
                    MatrizPLU(IndicePLU) = PLUAnterior
                    ' The label comes from the auxiliary description of the first row seen for
                    ' that auxiliary PLU.
                    MatrizDescripcion(IndicePLU) = filaTic.Descripcion_Auxiliar & " (Combinado)"
                End If

            Next

            For aux = 0 To IndicePLU
                ' Selects every line that used this auxiliary PLU, whatever its base PLU. The full
                ' units of each combined line count here as well as under its base PLU.
                Dim lineas2() As DataRow = dtPLUTic.Select("PLU_Aux_Combinado = " & MatrizPLU(aux))
                For Each filaTic In lineas2

                    If filaTic.Fecha >= ParametroDate("FechaInicial") AndAlso filaTic.Fecha <= ParametroDate("FechaFinal") Then
                        'Fecha inicial-final del periodo origen
                        Periodo1Unidades += filaTic.Unidades
                        ' Only the auxiliary part of the combined amount is credited here.
                        Periodo1Total += filaTic.Total_Aux_Comb_Con_Rec_Dto
                    ElseIf filaTic.Fecha >= ParametroDate("FechaInicial2") AndAlso filaTic.Fecha <= ParametroDate("FechaFinal2") Then
                        'Fecha inicial-final del periodo destino
                        Periodo2Unidades += filaTic.Unidades
                        Periodo2Total += filaTic.Total_Aux_Comb_Con_Rec_Dto
                    End If

                Next

                'DESVIACION UNIDADES
                If Periodo1Unidades = 0 AndAlso Periodo2Unidades = 0 Then
                    DiferenciaUnidades = 0
                End If
                If Periodo2Unidades = 0 AndAlso Periodo1Unidades <> 0 Then
                    DiferenciaUnidades = 0
                End If
                If Periodo2Unidades <> 0 AndAlso Periodo1Unidades = 0 Then
                    DiferenciaUnidades = 100
                End If
                If Periodo1Unidades <> 0 AndAlso Periodo2Unidades <> 0 Then
                    DiferenciaUnidades = ((Periodo2Unidades / Periodo1Unidades) - 1) * 100
                End If

                'DESVIACION IMPORTE
                If Periodo1Total = 0 AndAlso Periodo2Total = 0 Then
                    DiferenciaImporte = 0
                End If
                If Periodo2Total = 0 AndAlso Periodo1Total <> 0 Then
                    DiferenciaImporte = 0
                End If
                If Periodo2Total <> 0 AndAlso Periodo1Total = 0 Then
                    DiferenciaImporte = 100
                End If
                If Periodo1Total <> 0 AndAlso Periodo2Total <> 0 Then
                    DiferenciaImporte = ((Periodo2Total / Periodo1Total) - 1) * 100
                End If

                Acumulador += 1
                ' As with the base sheet, every auxiliary PLU gets a row even when both periods
                ' are zero.
                dtHojaTicket.AddGeneralRow(Acumulador, zSQL.FechaMinima(), MatrizPLU(aux), Periodo1Unidades, Periodo2Unidades, 0, Periodo1Total, Periodo2Total, DiferenciaUnidades, DiferenciaImporte, 0, 0, 0, 0, 0, 0, 0, MatrizDescripcion(aux), "", "", "", "", "", "", "", "", "")

                Periodo1Unidades = 0
                Periodo2Unidades = 0
                Periodo1Total = 0
                Periodo2Total = 0

            Next


            'Añadimos los combinados del producto facturado al total.
            For Each filaGeneral In dtHojaFacturado.Select("", "Numerico1")
                'Lo sumamos a la cadena que va imprimir 
                Numeros += 1
                ' Numeros continues from the plain rows, so the final numbering runs through all
                ' sections in order.
                dtProcesar.AddGeneralRow(Numeros, zSQL.FechaMinima(), filaGeneral.Numerico1, filaGeneral.Numerico2, filaGeneral.Numerico3, 0, filaGeneral.Numerico5, filaGeneral.Numerico6, filaGeneral.Numerico7, filaGeneral.Numerico8, 0, 0, 0, 0, 0, 0, 0, filaGeneral.Cadena1, "", "", "", "", "", "", "", "", "")
            Next


            'Añadimos los combinados del producto de ticket al total.
            For Each filaGeneral In dtHojaTicket.Select("", "Numerico1")
                'Lo sumamos a la cadena que va imprimir 
                Numeros += 1
                ' Auxiliary combined rows come last, ordered by auxiliary PLU.
                dtProcesar.AddGeneralRow(Numeros, zSQL.FechaMinima(), filaGeneral.Numerico1, filaGeneral.Numerico2, filaGeneral.Numerico3, 0, filaGeneral.Numerico5, filaGeneral.Numerico6, filaGeneral.Numerico7, filaGeneral.Numerico8, 0, 0, 0, 0, 0, 0, 0, filaGeneral.Cadena1, "", "", "", "", "", "", "", "", "")
            Next

            ' Passes the invoicing flag to the listing for use at print time.
            AsignarParametro("TieneFacturacion", AppConfiguration.TieneFacturacion(), True)

            'Si no hay facturación (venta de hostelería) se anula el rango de series que es invisible el ESTADO de DISEÑO
            If Not AppConfiguration.TieneFacturacion() Then
                ' Runs after the queries that read these parameters, so blanking them affects only
                ' what the listing receives.
                AsignarParametro("SerieInicial", " ", True)
                AsignarParametro("SerieFinal", " ", True)
            End If

            ' Only dtProcesar is bound; the two combined sheets reach the output solely through
            ' the copy loops above.
            EnlazarListado(dtProcesar)

        End Sub

    End Class

End Class
