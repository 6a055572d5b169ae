' Builds a comparative per-article sales listing that sets a first date period against a second
' one, using invoiced delivery notes (when invoicing is enabled) and ticket lines, and binds the
' result to the report. GenerarDatos loads both sources with grouped SQL queries, then walks each
' in memory by sorted article code, summing units and amounts per period and computing percentage
' changes. Ticket totals for a plain article are merged into the invoicing row for the same
' article, while combined-article lines are split into their base and auxiliary parts and appended
' as separate rows. Everything ends in DatasetAux, which is the only table passed to
' EnlazarListado.
Partial Public Class SalesReports2
    ''' <summary>
    ''' Report class whose only work is overriding GenerarDatos; the filter and period values it
    ''' reads come from the inherited ParametroSQL and ParametroDate helpers.
    ''' </summary>
    Public Class ComparativePluReport
        Inherits ParameterListing

        ''' <summary>
        ''' Runs five passes in a fixed order: invoicing into DatasetAux, then plain ticket lines
        ''' merged into DatasetAux, then combined base parts into DatasetAux2, then combined
        ''' auxiliary parts into DatasetAux3, and finally those two tables are appended to
        ''' DatasetAux. The ticket merge pass depends on the invoicing rows already being in
        ''' DatasetAux.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            'Este listado coge...
            ' de la capa de datos los documentos y lineas de documento, a partir de ellos, los líneas que no estén combinados ponerlo sin mas, y si lo están hay que coger el padre
            'Para coger el padre, no podemos coger en el where el campo EsHijo, porque es hijo y no tendrá padre.
            'en el where debemos coger los hijos y meterlos en un tabla temporal
            'sacar el padre de la propia tabla Lineas de documentos
            'unir ambos y suardarlos en una tabla temporal
            'hacer el listado como siempre
            Dim Dataset As DsListados.DtComparativaPLUDataTable
            Dim Linea As DsListados.DtComparativaPLURow

            ' Grouped ticket lines, which are read by three separate passes: plain lines, combined
            ' base parts and combined auxiliary parts.
            Dim DatasetTic As DsListados.DtComparativaPLUTicDataTable
            Dim LineaTic As DsListados.DtComparativaPLUTicRow

            ' Final result table, whose columns are used as Numerico1 = article,
            ' Numerico2/Numerico3 = units in period 1/2, Numerico5/Numerico6 = amount in period
            ' 1/2, Numerico7/Numerico8 = unit and amount change in percent, and Cadena1 =
            ' description.
            Dim DatasetAux As DsInformes.GeneralDataTable ' se usa para las lineas de tickets
            ' Holds the base part of combined ticket lines, keyed by PLU, until it is appended to
            ' DatasetAux.
            Dim DatasetAux2 As DsInformes.GeneralDataTable
            ' Holds the auxiliary part of combined ticket lines, keyed by PLU_Aux_Combinado, until
            ' it is appended to DatasetAux.
            Dim DatasetAux3 As DsInformes.GeneralDataTable
            Dim DatasetAux4 As DsInformes.GeneralDataTable
            Dim Linea2 As DsInformes.GeneralRow

            ' Set per article in the ticket pass to record whether a matching invoicing row was
            ' found and updated, so a new row is added only when none exists.
            Dim Tic As Boolean
            ' Running row number for DatasetAux; it keeps counting across the invoicing, ticket
            ' and appended combined rows, so the numbers stay unique in the final table.
            Dim NumeroLinea As Decimal
            ' Row number for DatasetAux2 and DatasetAux3, restarted at zero before each of them is
            ' filled.
            Dim NumeroLineaAux As Decimal

            Dim Where As String
            Dim Campos As String
            Dim Tablas As String
            Dim GroupBy As String

            Tic = False

            Dataset = New DsListados.DtComparativaPLUDataTable
            DatasetTic = New DsListados.DtComparativaPLUTicDataTable

            DatasetAux = New DsInformes.GeneralDataTable
            DatasetAux2 = New DsInformes.GeneralDataTable
            DatasetAux3 = New DsInformes.GeneralDataTable
            DatasetAux4 = New DsInformes.GeneralDataTable

            Where = ""
            Campos = ""
            Tablas = ""

            ' Without invoicing, Dataset stays empty and every invoicing loop below runs zero
            ' times, so the listing is built from tickets alone.
            If AppConfiguration.TieneFacturacion() Then

                ' The SQL date range runs from FechaInicial to FechaFinal2, so it spans both
                ' periods. The in-memory loops then assign each row to period 1 or period 2, and
                ' rows that fall in neither period add nothing.
                Where = "AlbaranesVenta_Lineas.Serie >= " & ParametroSQL("SerieInicial") &
                        " AND AlbaranesVenta_Lineas.Serie <= " & ParametroSQL("SerieFinal") &
                        " AND AlbaranesVenta_Cabecera.Fecha_Factura >= " & ParametroSQL("FechaInicial") &
                        " AND AlbaranesVenta_Cabecera.Fecha_Factura <= " & ParametroSQL("FechaFinal2") &
                        " AND AlbaranesVenta_Lineas.Articulo >= " & ParametroSQL("PluInicial") &
                        " AND AlbaranesVenta_Lineas.Articulo <= " & ParametroSQL("PluFinal") &
                        " AND Articulos.CodFamilia >= " & ParametroSQL("FamInicial") &
                        " AND Articulos.CodFamilia <= " & ParametroSQL("FamFinal") &
                        " AND Articulos.CodSubfamilia >= " & ParametroSQL("SubFamInicial") &
                        " AND Articulos.CodSubfamilia <= " & ParametroSQL("SubFamFinal") &
                        " AND AlbaranesVenta_Cabecera.Facturado = 'True' AND Articulos.Articulo_Inactivo='False'"

                ' Grouping also by VAT rate, surcharge rate and the series' VAT-included flag
                ' keeps each group uniform, so the base can later be split out group by group with
                ' one rate.
                Campos = "AlbaranesVenta_Lineas.Articulo, SUM(AlbaranesVenta_Lineas.Unidades) AS Unidades, SUM(AlbaranesVenta_Lineas.Total) AS Total, AlbaranesVenta_Cabecera.Fecha_Factura, Articulos.Descripcion, AlbaranesVenta_Lineas.Porcen_Iva, AlbaranesVenta_Lineas.Porcen_Recargo, Series.Iva_Incluidor_Venta"
                Tablas = "AlbaranesVenta_Cabecera INNER JOIN AlbaranesVenta_Lineas ON AlbaranesVenta_Cabecera.Serie = AlbaranesVenta_Lineas.Serie AND AlbaranesVenta_Cabecera.Num_Albaran = AlbaranesVenta_Lineas.Num_Albaran INNER JOIN Series ON AlbaranesVenta_Lineas.Serie = Series.Serie INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo = Articulos.Codigo"
                GroupBy = "AlbaranesVenta_Lineas.Articulo, AlbaranesVenta_Cabecera.Fecha_Factura, Articulos.Descripcion, AlbaranesVenta_Lineas.Porcen_Iva, AlbaranesVenta_Lineas.Porcen_Recargo, Series.Iva_Incluidor_Venta"
                Ta.FillMasivo(Dataset, Campos, Tablas, Where, "Articulo", False, True, GroupBy)

            End If

            ' Same kind of filter as the invoicing query but on terminal instead of series, on the
            ' ticket line date, and without any invoiced condition.
            Where = "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal2") & " AND Documentos_Lineas.PLU >= " & ParametroSQL("PluInicial") & " AND Documentos_Lineas.PLU <= " & ParametroSQL("PluFinal") & " AND Articulos.CodFamilia >= " & ParametroSQL("FamInicial") & " AND Articulos.CodFamilia <= " & ParametroSQL("FamFinal") & " AND Articulos.CodSubfamilia >= " & ParametroSQL("SubFamInicial") & " AND Articulos.CodSubfamilia <= " & ParametroSQL("SubFamFinal") & " AND Articulos.Articulo_Inactivo='False'"

            ' Three totals are fetched: the full line total for plain lines, plus separate base
            ' and auxiliary totals used only when the line belongs to a combined article.
            Campos = "Documentos_Lineas.Fecha, Documentos_Lineas.PLU, SUM(Documentos_Lineas.Unidades) AS Unidades, Documentos_Lineas.IVA_Incluido, Articulos.Descripcion, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"
            Tablas = "Documentos_Lineas INNER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
            GroupBy = "Documentos_Lineas.Fecha, Documentos_Lineas.PLU, Documentos_Lineas.IVA_Incluido, Articulos.Descripcion, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar"
            Ta.FillMasivo(DatasetTic, Campos, Tablas, Where, "PLU", False, True, GroupBy)

            'Coger BBDD facturación
            'Filtrar por Serie y Fecha
            'Guardar la tabla auxiliar para no ver Cabecera y lineas (Coger datos necesarios para Sumarizar)
            'Pasar a la tabla temporal usada para el listado todos los artículos que se indiquen.
            'De esta tabla sumarirza unidades, ivas y recargos (menos importe) en la tabla temporal los que tengan el mismo PLU.

            Dim TempPLU() As Decimal
            ' Parallel to TempPLU: the same index holds the description shown for that code.
            Dim TempDesc() As String
            ' Highest used index in TempPLU/TempDesc; -1 means no codes have been collected yet,
            ' which makes the following For loops run zero times.
            Dim ContPLU As Integer
            ' Last code collected during a scan; -1 acts as "none yet", so the first row always
            ' starts a new entry.
            Dim PLUActual As Decimal
            Dim Unidade1 As Decimal
            Dim Unidade2 As Decimal
            Dim Importe1 As Decimal
            Dim Importe2 As Decimal
            Dim Por1 As Decimal
            Dim Por2 As Decimal
            Dim BaseIva1 As Decimal
            Dim Base1 As Decimal
            Dim Base2 As Decimal
            ' Used only to split a VAT-included invoicing total into VAT and equivalence
            ' surcharge, so the base can be got by subtraction.
            Dim obDinero As CapaUtil.zClsDinero
            Dim Base11 As Decimal
            Dim Base22 As Decimal


            ContPLU = -1
            PLUActual = -1
            NumeroLinea = 0
            NumeroLineaAux = 0

            Unidade1 = 0
            Unidade2 = 0
            Importe1 = 0
            Importe2 = 0
            Por1 = 0
            Por2 = 0
            BaseIva1 = 0

            Base1 = 0
            Base2 = 0

            ' Built once with the VentasParaTotal rounding type and reused through Asignar for
            ' each grouped line.
            obDinero = New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)

            Base11 = 0
            Base22 = 0

            ' Collects the distinct article codes in ascending order. The sort keeps equal codes
            ' next to each other, so comparing with the previous code is enough to skip
            ' duplicates, and the description is taken from the first row of each code.
            For Each Linea In Dataset.Select("", "Articulo")
                If Linea.Articulo <> PLUActual Then
                    PLUActual = Linea.Articulo
                    ContPLU += 1
                    ' The first entry allocates the arrays, and each later one grows them by a
                    ' single slot while keeping their contents.
                    If ContPLU = 0 Then
                        ReDim TempPLU(0)
                        ReDim TempDesc(0)
                    Else
                        ReDim Preserve TempPLU(ContPLU)
                        ReDim Preserve TempDesc(ContPLU)
                    End If
                    TempPLU(ContPLU) = PLUActual
                    If Not Linea.IsDescripcionNull() Then
                        TempDesc(ContPLU) = Linea.Descripcion
                    Else
                        TempDesc(ContPLU) = ""
                    End If
                End If
            Next

            ' For each distinct article, sums units and net base per period across all its grouped
            ' invoicing rows (different dates and VAT rates), then writes one row to DatasetAux.
            For Contador = 0 To ContPLU
                'Lineas_Facturacion
                For Each Linea In Dataset.Select("Articulo = " & TempPLU(Contador))
                    'aquí Comprobar que estan en el rango de fechas seleccionadas
                    If Linea.Fecha_Factura >= ParametroDate("FechaInicial") AndAlso Linea.Fecha_Factura <= ParametroDate("FechaFinal") Then
                        ' Period 1 is tested first, so a date that lies inside both periods is
                        ' counted only in period 1.
                        Unidade1 += Linea.Unidades

                        ' For VAT-included series, base = total − (VAT + surcharge). For example,
                        ' if ValorIva returns 21 and ValorRE 0 for a line total of 121, Base1
                        ' grows by 100.
                        If Linea.Iva_Incluidor_Venta Then  ' Separamos el total en Base + Iva + RE
                            obDinero.Asignar(Linea.Total, Linea.Porcen_Iva, True, Linea.Porcen_Recargo)
                            BaseIva1 = obDinero.ValorIva() + obDinero.ValorRE()
                            Base1 += Linea.Total - BaseIva1
                        Else
                            Base1 += Linea.Total  ' Todo el total es la base
                        End If
                        'aquí Comprobar que estan en el rango de fechas seleccionadas
                    ElseIf Linea.Fecha_Factura >= ParametroDate("FechaInicial2") AndAlso Linea.Fecha_Factura <= ParametroDate("FechaFinal2") Then
                        ' Period 2 accumulation; it uses the same base split as period 1.
                        Unidade2 += Linea.Unidades

                        If Linea.Iva_Incluidor_Venta Then  ' Separamos el total en Base + Iva + RE
                            obDinero.Asignar(Linea.Total, Linea.Porcen_Iva, True, Linea.Porcen_Recargo)
                            BaseIva1 = obDinero.ValorIva() + obDinero.ValorRE()
                            Base2 += Linea.Total - BaseIva1
                        Else
                            Base2 += Linea.Total  ' Todo el total es la base
                        End If
                    End If
                Next

                ' An article whose units net to zero in both periods gets no row, even if it has a
                ' nonzero base.
                If Unidade1 <> 0 Or Unidade2 <> 0 Then


                    If Unidade1 = 0 AndAlso Unidade2 = 0 Then
                        Por1 = 0
                    End If
                    ' Change rules used throughout: if period 2 is zero the change is 0 (not
                    ' −100), if only period 1 is zero it is 100, and otherwise it is the relative
                    ' growth in percent.
                    If Unidade2 = 0 AndAlso Unidade1 <> 0 Then
                        Por1 = 0
                    End If
                    If Unidade2 <> 0 AndAlso Unidade1 = 0 Then
                        Por1 = 100
                    End If
                    If Unidade1 <> 0 AndAlso Unidade2 <> 0 Then
                        ' Example: 40 units in period 1 and 50 in period 2 give (50 / 40 − 1) ×
                        ' 100 = 25; 50 then 40 give −20.
                        Por1 = (Unidade2 / Unidade1) - 1
                        Por1 = Por1 * 100
                    End If

                    ' Same rules applied to the net base. Unlike the unit check above, all four
                    ' combinations are written out, so Por2 is always assigned for this article.
                    If Base1 = 0 AndAlso Base2 = 0 Then
                        Por2 = 0
                    End If
                    If Base2 = 0 AndAlso Base1 <> 0 Then
                        Por2 = 0
                    End If
                    If Base2 <> 0 AndAlso Base1 = 0 Then
                        Por2 = 100
                    End If
                    If Base1 <> 0 AndAlso Base2 <> 0 Then
                        Por2 = (Base2 / Base1) - 1
                        Por2 = Por2 * 100
                    End If
                    NumeroLinea = NumeroLinea + 1
                    ' Fills Numerico1 = article, Numerico2/3 = units, Numerico5/6 = base and
                    ' Numerico7/8 = percentages. The ticket pass later looks up these rows by
                    ' Numerico1.
                    DatasetAux.AddGeneralRow(NumeroLinea, CapaUtil.zSQL.FechaMinima, TempPLU(Contador), Unidade1, Unidade2, 0, Base1, Base2, Por1, Por2, 0, 0, 0, 0, 0, 0, 0, TempDesc(Contador), "", "", "", "", "", "", "", "", "")
                End If
                ' Accumulators are cleared after each article, whether or not a row was written,
                ' so no sums carry into the next article.
                Base1 = 0
                Base2 = 0
                Unidade2 = 0
                Unidade1 = 0
                BaseIva1 = 0
            Next

            'Fin_Facturacion

            ContPLU = -1
            PLUActual = -1
            ' Erase sets both arrays to Nothing. They are only indexed again after the ReDim in
            ' the scan below, because a scan that adds nothing leaves ContPLU at -1.
            Erase TempPLU
            Erase TempDesc
            ' Same distinct-code scan as for invoicing, but only over plain lines
            ' (PLU_Aux_Combinado ≤ 0).
            For Each LineaTic In DatasetTic.Select("", "PLU")
                ' PLUActual moves only on plain rows. In a run of equal PLUs that mixes plain and
                ' combined rows, the code is therefore still added just once.
                If LineaTic.PLU <> PLUActual AndAlso LineaTic.PLU_Aux_Combinado <= 0 Then
                    PLUActual = LineaTic.PLU
                    ContPLU += 1
                    If ContPLU = 0 Then
                        ReDim TempPLU(0)
                        ReDim TempDesc(0)
                    Else
                        ReDim Preserve TempPLU(ContPLU)
                        ReDim Preserve TempDesc(ContPLU)
                    End If
                    TempPLU(ContPLU) = PLUActual
                    If Not LineaTic.IsDescripcionNull() Then
                        TempDesc(ContPLU) = LineaTic.Descripcion
                    Else
                        TempDesc(ContPLU) = ""
                    End If
                End If
            Next

            'Lineas_Tic
            For Contador = 0 To ContPLU
                ' The filter repeats the plain-line condition, so combined rows with the same PLU
                ' are left for the later passes.
                For Each LineaTic In DatasetTic.Select("PLU = " & TempPLU(Contador) & " AND PLU_Aux_Combinado <= 0 ")
                    'aquí Comprobar que estan en el rango de fechas seleccionadas
                    If LineaTic.Fecha >= ParametroDate("FechaInicial") AndAlso LineaTic.Fecha <= ParametroDate("FechaFinal") Then
                        Unidade1 += LineaTic.Unidades
                        ' Plain ticket amounts use Total_Con_Rec_Dto as it is, with no VAT split
                        ' like the one the invoicing pass does.
                        Importe1 += LineaTic.Total_Con_Rec_Dto
                        'aquí Comprobar que estan en el rango de fechas seleccionadas
                    ElseIf LineaTic.Fecha >= ParametroDate("FechaInicial2") AndAlso LineaTic.Fecha <= ParametroDate("FechaFinal2") Then
                        Unidade2 += LineaTic.Unidades
                        Importe2 += LineaTic.Total_Con_Rec_Dto
                    End If
                Next

                ' Reset for each article, because the flag decides below whether a new row is
                ' needed.
                Tic = False

                ' As with invoicing, articles whose units net to zero in both periods are left out
                ' of this pass.
                If Unidade1 <> 0 Or Unidade2 <> 0 Then

                    ' Looks for the invoicing row of the same article. If one is found, ticket
                    ' figures are added into it instead of creating a second row.
                    For Each Linea2 In DatasetAux.Select("Numerico1 = " & TempPLU(Contador))
                        ' The percentages are computed on invoicing plus ticket totals. Example:
                        ' invoicing 10 and 20 units with tickets 5 and 10 gives 15 against 30, so
                        ' Por1 = (30 / 15 − 1) × 100 = 100.
                        Base11 = Unidade1 + Linea2.Numerico2
                        Base22 = Unidade2 + Linea2.Numerico3
                        If Base11 = 0 AndAlso Base22 = 0 Then
                            Por1 = 0
                        End If
                        If Base22 = 0 AndAlso Base11 <> 0 Then
                            Por1 = 0
                        End If
                        If Base22 <> 0 AndAlso Base11 = 0 Then
                            Por1 = 100
                        End If
                        If Base11 <> 0 AndAlso Base22 <> 0 Then
                            Por1 = (Base22 / Base11) - 1
                            Por1 = Por1 * 100
                        End If

                        ' The amount change also uses the combined figures: the invoicing base
                        ' (Numerico5/6) plus the ticket totals.
                        Base11 = Importe1 + Linea2.Numerico5
                        Base22 = Importe2 + Linea2.Numerico6
                        If Base11 = 0 AndAlso Base22 = 0 Then
                            Por2 = 0
                        End If
                        If Base22 = 0 AndAlso Base11 <> 0 Then
                            Por2 = 0
                        End If
                        If Base22 <> 0 AndAlso Base11 = 0 Then
                            Por2 = 100
                        End If
                        If Base11 <> 0 AndAlso Base22 <> 0 Then
                            Por2 = (Base22 / Base11) - 1
                            Por2 = Por2 * 100
                        End If

                        ' Ticket figures are added onto the existing row, and both percentages are
                        ' replaced by the ones just computed on the combined totals.
                        With Linea2
                            .Numerico2 = .Numerico2 + Unidade1
                            .Numerico3 = .Numerico3 + Unidade2

                            .Numerico5 = .Numerico5 + Importe1
                            .Numerico6 = .Numerico6 + Importe2
                            .Numerico7 = Por1
                            .Numerico8 = Por2
                        End With
                        Tic = True
                    Next
                    ' No invoicing row exists for this article, so the percentages are taken from
                    ' the ticket figures alone and a new row is appended with the same column
                    ' layout.
                    If Tic = False Then
                        If Unidade1 = 0 AndAlso Unidade2 = 0 Then
                            Por1 = 0
                        End If
                        If Unidade2 = 0 AndAlso Unidade1 <> 0 Then
                            Por1 = 0
                        End If
                        If Unidade2 <> 0 AndAlso Unidade1 = 0 Then
                            Por1 = 100
                        End If
                        If Unidade1 <> 0 AndAlso Unidade2 <> 0 Then
                            Por1 = (Unidade2 / Unidade1) - 1
                            Por1 = Por1 * 100
                        End If

                        If Importe1 = 0 AndAlso Importe2 = 0 Then
                            Por2 = 0
                        End If
                        If Importe2 = 0 AndAlso Importe1 <> 0 Then
                            Por2 = 0
                        End If
                        If Importe2 <> 0 AndAlso Importe1 = 0 Then
                            Por2 = 100
                        End If
                        If Importe1 <> 0 AndAlso Importe2 <> 0 Then
                            Por2 = (Importe2 / Importe1) - 1
                            Por2 = Por2 * 100
                        End If
                        NumeroLinea = NumeroLinea + 1

                        'Numerico1, Numerico2, Numerico3, Numerico4, Numerico5, Numerico6, Numerico7, Numerico8, Numerico9, Numerico10
                        DatasetAux.AddGeneralRow(NumeroLinea, CapaUtil.zSQL.FechaMinima, TempPLU(Contador), Unidade1, Unidade2, 0, Importe1, Importe2, Por1, Por2, 0, 0, 0, 0, 0, 0, 0, TempDesc(Contador), "", "", "", "", "", "", "", "", "")
                    End If
                End If
                ' Accumulators are cleared for each article, because they are shared with the next
                ' ticket pass as well.
                Unidade1 = 0
                Unidade2 = 0
                Importe1 = 0
                Importe2 = 0
            Next
            NumeroLineaAux = 0
            ' Aquí inserto los artículos que no están en las otras tablas
            ContPLU = -1
            PLUActual = -1
            Erase TempPLU
            Erase TempDesc
            ' Collects the distinct PLUs of combined lines. The description comes from the base
            ' description of the first such row plus the " (Combinado)" suffix.
            For Each LineaTic In DatasetTic.Select("", "PLU")
                If LineaTic.PLU <> PLUActual AndAlso LineaTic.PLU_Aux_Combinado > 0 Then
                    PLUActual = LineaTic.PLU
                    ContPLU += 1
                    If ContPLU = 0 Then
                        ReDim TempPLU(0)
                        ReDim TempDesc(0)
                    Else
                        ReDim Preserve TempPLU(ContPLU)
                        ReDim Preserve TempDesc(ContPLU)
                    End If
                    TempPLU(ContPLU) = PLUActual
                    TempDesc(ContPLU) = LineaTic.Descripcion_Base & " (Combinado)" ' Dejo la desc Base
                End If
            Next

            For Contador = 0 To ContPLU
                ' Sums only the base share (Total_Base_Comb_Con_Rec_Dto) of combined lines under
                ' their PLU.
                For Each LineaTic In DatasetTic.Select("PLU = " & TempPLU(Contador) & " AND PLU_Aux_Combinado > 0 ")
                    'aquí Comprobar que estan en el rango de fechas seleccionadas
                    If LineaTic.Fecha >= ParametroDate("FechaInicial") AndAlso LineaTic.Fecha <= ParametroDate("FechaFinal") Then
                        Unidade1 += LineaTic.Unidades
                        Importe1 += LineaTic.Total_Base_Comb_Con_Rec_Dto
                        'aquí Comprobar que estan en el rango de fechas seleccionadas
                    ElseIf LineaTic.Fecha >= ParametroDate("FechaInicial2") AndAlso LineaTic.Fecha <= ParametroDate("FechaFinal2") Then
                        Unidade2 += LineaTic.Unidades
                        Importe2 += LineaTic.Total_Base_Comb_Con_Rec_Dto
                    End If
                Next

                ' No zero-units check here: every collected combined PLU gets a row in
                ' DatasetAux2, even if nothing fell within either period.
                If Unidade1 = 0 AndAlso Unidade2 = 0 Then
                    Por1 = 0
                End If
                If Unidade2 = 0 AndAlso Unidade1 <> 0 Then
                    Por1 = 0
                End If
                If Unidade2 <> 0 AndAlso Unidade1 = 0 Then
                    Por1 = 100
                End If
                If Unidade1 <> 0 AndAlso Unidade2 <> 0 Then
                    Por1 = (Unidade2 / Unidade1) - 1
                    Por1 = Por1 * 100
                End If

                If Importe1 = 0 AndAlso Importe2 = 0 Then
                    Por2 = 0
                End If
                If Importe2 = 0 AndAlso Importe1 <> 0 Then
                    Por2 = 0
                End If
                If Importe2 <> 0 AndAlso Importe1 = 0 Then
                    Por2 = 100
                End If
                If Importe1 <> 0 AndAlso Importe2 <> 0 Then
                    Por2 = (Importe2 / Importe1) - 1
                    Por2 = Por2 * 100
                End If
                ' DatasetAux2 numbering starts at 1 and is separate from NumeroLinea. Rows get
                ' fresh numbers when they are copied into DatasetAux.
                NumeroLineaAux = NumeroLineaAux + 1
                'Numerico1, Numerico2, Numerico3, Numerico4, Numerico5, Numerico6, Numerico7, Numerico8, Numerico9, Numerico10
                DatasetAux2.AddGeneralRow(NumeroLineaAux, CapaUtil.zSQL.FechaMinima, TempPLU(Contador), Unidade1, Unidade2, 0, Importe1, Importe2, Por1, Por2, 0, 0, 0, 0, 0, 0, 0, TempDesc(Contador), "", "", "", "", "", "", "", "", "")
                Unidade1 = 0
                Unidade2 = 0
                Importe1 = 0
                Importe2 = 0
            Next

            ' Aquí inserto los artículos que no están en las otras tablas
            NumeroLineaAux = 0
            ContPLU = -1
            PLUActual = -1
            Erase TempPLU
            Erase TempDesc
            ' Second pass over combined lines, this time grouped by the auxiliary code so that the
            ' auxiliary share is reported under its own article.
            For Each LineaTic In DatasetTic.Select("", "PLU_Aux_Combinado")
                ' The sort puts rows with code ≤ 0 first, and this check skips them, so only real
                ' auxiliary codes are collected.
                If LineaTic.PLU_Aux_Combinado > 0 Then
                    If LineaTic.PLU_Aux_Combinado <> PLUActual Then
                        PLUActual = LineaTic.PLU_Aux_Combinado
                        ContPLU += 1
                        If ContPLU = 0 Then
                            ReDim TempPLU(0)
                            ReDim TempDesc(0)
                        Else
                            ReDim Preserve TempPLU(ContPLU)
                            ReDim Preserve TempDesc(ContPLU)
                        End If
                        TempPLU(ContPLU) = PLUActual
                        ' The description comes from the auxiliary description of the first row
                        ' for that code, plus the " (Combinado)" suffix.
                        TempDesc(ContPLU) = LineaTic.Descripcion_Auxiliar & " (Combinado)"
                    End If
                End If
            Next
            For Contador = 0 To ContPLU
                ' Matches on the auxiliary code only, so one auxiliary article sums the lines of
                ' every base PLU it was combined with.
                For Each LineaTic In DatasetTic.Select("PLU_Aux_Combinado = " & TempPLU(Contador))
                    'aquí Comprobar que estan en el rango de fechas seleccionadas
                    If LineaTic.Fecha >= ParametroDate("FechaInicial") AndAlso LineaTic.Fecha <= ParametroDate("FechaFinal") Then
                        Unidade1 += LineaTic.Unidades
                        ' Only the auxiliary share of the line total is summed, while the units
                        ' are the full line units.
                        Importe1 += LineaTic.Total_Aux_Comb_Con_Rec_Dto  ' Aquí es auxiliar
                        'aquí Comprobar que estan en el rango de fechas seleccionadas
                    ElseIf LineaTic.Fecha >= ParametroDate("FechaInicial2") AndAlso LineaTic.Fecha <= ParametroDate("FechaFinal2") Then
                        Unidade2 += LineaTic.Unidades
                        Importe2 += LineaTic.Total_Aux_Comb_Con_Rec_Dto  ' Aquí es Auxiliar
                    End If
                Next

                If Unidade1 = 0 AndAlso Unidade2 = 0 Then
                    Por1 = 0
                End If
                If Unidade2 = 0 AndAlso Unidade1 <> 0 Then
                    Por1 = 0
                End If
                If Unidade2 <> 0 AndAlso Unidade1 = 0 Then
                    Por1 = 100
                End If
                If Unidade1 <> 0 AndAlso Unidade2 <> 0 Then
                    Por1 = (Unidade2 / Unidade1) - 1
                    Por1 = Por1 * 100
                End If

                If Importe1 = 0 AndAlso Importe2 = 0 Then
                    Por2 = 0
                End If
                If Importe2 = 0 AndAlso Importe1 <> 0 Then
                    Por2 = 0
                End If
                If Importe2 <> 0 AndAlso Importe1 = 0 Then
                    Por2 = 100
                End If
                If Importe1 <> 0 AndAlso Importe2 <> 0 Then
                    Por2 = (Importe2 / Importe1) - 1
                    Por2 = Por2 * 100
                End If
                ' As in DatasetAux2, every auxiliary code collected gets a row, and numbering
                ' restarts from 1.
                NumeroLineaAux = NumeroLineaAux + 1
                'Numerico1, Numerico2, Numerico3, Numerico4, Numerico5, Numerico6, Numerico7, Numerico8, Numerico9, Numerico10
                DatasetAux3.AddGeneralRow(NumeroLineaAux, CapaUtil.zSQL.FechaMinima, TempPLU(Contador), Unidade1, Unidade2, 0, Importe1, Importe2, Por1, Por2, 0, 0, 0, 0, 0, 0, 0, TempDesc(Contador), "", "", "", "", "", "", "", "", "")
                Unidade1 = 0
                Unidade2 = 0
                Importe1 = 0
                Importe2 = 0
            Next

            ' ya tengo todas líneas insertadas y las sumas de los que están en ambos lados, ahora tengo que insertar los que estan en las otras dos tablas.

            For Each Linea2 In DatasetAux2.Select("", "Numerico1")  ' Se agrega a la que tiene todo lo de los tickets
                ' Combined base rows are appended as new rows without being merged with DatasetAux
                ' rows that have the same Numerico1. An article sold both plain and combined
                ' therefore shows up as separate rows, and the " (Combinado)" suffix tells them
                ' apart.
                NumeroLinea = NumeroLinea + 1
                With DatasetAux
                    .AddGeneralRow(NumeroLinea, CapaUtil.zSQL.FechaMinima, Linea2.Numerico1, Linea2.Numerico2, Linea2.Numerico3, 0, Linea2.Numerico5, Linea2.Numerico6, Linea2.Numerico7, Linea2.Numerico8, 0, 0, 0, 0, 0, 0, 0, Linea2.Cadena1, "", "", "", "", "", "", "", "", "")
                End With
            Next

            ' Auxiliary rows are appended after the base rows, so the listing order is
            ' invoicing/plain rows first, then combined base rows, then combined auxiliary rows.
            For Each Linea2 In DatasetAux3.Select("", "Numerico1")  ' Se agrega a la que tiene todo lo de los tickets
                NumeroLinea = NumeroLinea + 1
                With DatasetAux
                    .AddGeneralRow(NumeroLinea, CapaUtil.zSQL.FechaMinima, Linea2.Numerico1, Linea2.Numerico2, Linea2.Numerico3, 0, Linea2.Numerico5, Linea2.Numerico6, Linea2.Numerico7, Linea2.Numerico8, 0, 0, 0, 0, 0, 0, 0, Linea2.Cadena1, "", "", "", "", "", "", "", "", "")
                End With
            Next


            ' Tells the report whether invoicing data was used. When it was not, the series range
            ' parameters are replaced with a single blank.
            AsignarParametro("TieneFacturacion", AppConfiguration.TieneFacturacion(), True)
            If Not AppConfiguration.TieneFacturacion() Then
                AsignarParametro("SerieInicial", " ", True)
                AsignarParametro("SerieFinal", " ", True)
            End If

            ' Only DatasetAux is bound. DatasetAux2 and DatasetAux3 reach the listing solely
            ' through the rows copied into it above.
            EnlazarListado(DatasetAux)


        End Sub

    End Class
End Class
