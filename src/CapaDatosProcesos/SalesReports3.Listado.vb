' Builds the data for a cash summary report: invoice totals by document type, terminal and series,
' tax totals per rate, raw cash lines, and payment-form totals per terminal. It then binds them to
' the report as one main listing and three sublistings. GenerarDatos builds SQL filters from the
' report parameters (terminal range, shop or group selection, date range, shift) and reads invoice
' headers, cash lines and cash sublines through Ta.FillMasivo. It folds the sorted rows into the
' four table fields with control-break loops. When CierreCentralizado is set, archived periods
' read through CashClosing are merged into the cash tables before folding. The filter is built
' twice: the first also matches shift 0 and leaves out blocked invoices, and the second matches
' the chosen shift exactly and drives the cash queries.
Partial Public Class SalesReports3

    Partial Public Class CashSummaryReport
        Inherits ParameterListing
        ''' <summary>
        ''' One row per run of Tipo, Terminal and Serie, with the summed total, the ticket count and
        ''' the first and last document number; bound as the main listing.
        ''' </summary>
        Private DtListado As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Tax totals per rate, written each time the terminal or document type changes; bound as
        ''' the xIvas sublisting.
        ''' </summary>
        Private DtIvas As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Cash lines of the selected terminals and dates, except concept 999, plus any merged
        ''' archived lines; bound as xResumenCaja without further processing.
        ''' </summary>
        Private DtResumenCaja As New CapaDatos.DsCaja.Caja_LineasDataTable
        ''' <summary>
        ''' Payment-form totals per terminal, first from cash lines and then from cash sublines,
        ''' numbered in one shared sequence; bound as xResumenFP.
        ''' </summary>
        Private DtResumenFP As New DsInformes.FpDataTable

        Protected Overrides Sub GenerarDatos()

            Dim oDtResumenDiario As New CapaDatosProcesos.DsInformesDos.DtResumenDiarioDataTable()
            Dim oResumenDiarioRow As CapaDatosProcesos.DsInformesDos.DtResumenDiarioRow


            Dim sTerminal As String = ""
            Dim sWhere As String = ""
            Dim sSelect As String
            Dim sFrom As String
            ' ParametroSQL returns values already quoted for SQL, so the comparisons include the
            ' quotes. OpcionListar 'T' filters by terminal range, 'L' by shop and 'G' by group.
            ' Turno 'T' takes all shifts; any other shift also admits shift 0, so Turno 2 gives
            ' "(Turno = 2 OR Turno = 0)".
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    sWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The shop helper takes the range bounds as numbers and returns a ready condition.
                ' If it returns only "()", that would break the WHERE clause, so the next line
                ' narrows the selection to terminal 0 instead. The trailing space there separates
                ' it from the AND that follows.
                Dim sTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If sTerminales.Trim = "()" Then sTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    sWhere = sTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sWhere = sTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Same pattern as the shop branch, using the group filter builder; an empty "()"
                ' result is replaced in the same way.
                Dim sGrupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If sGrupos.Trim = "()" Then sGrupos = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    sWhere = sGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sWhere = sGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If

            '15/05/2020 NO ENTRAN LAS FACTURAS EN CURSO
            sWhere = sWhere & " AND FacturacionBloqueada = 'False'"



            '******************************************************************************  RESUMEN DIARIO DE FACTURAS
            'El resumen es diferente si incluimos facturas bloqueadas
            '15/05/2020 NO ENTRAN LAS FACTURAS EN CURSO
            sSelect = ""
            sFrom = ""
            ' Headers are grouped by terminal, type, description, the five tax rates and series,
            ' so one series can give several rows, one per combination of rates. Bases, tax
            ' amounts, totals and counts are summed per group, and NumInicial and NumFinal are the
            ' group's lowest and highest numbers.
            sSelect = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, MIN(Documentos_Cabecera.Numero) AS NumInicial, " +
                        "MAX(Documentos_Cabecera.Numero) AS NumFinal, COUNT(*) AS NumTic, " +
                        "SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, Terminales.Descripcion, " +
                        "Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4," +
                        "Documentos_Cabecera.IVA5, SUM(Documentos_Cabecera.Base1) AS Base1, SUM(Documentos_Cabecera.Base2) AS Base2, SUM(Documentos_Cabecera.Base3) AS Base3," +
                        "SUM(Documentos_Cabecera.Base4) AS Base4, SUM(Documentos_Cabecera.Base5) AS Base5, " +
                        "SUM(Documentos_Cabecera.Importe_IVA1) AS Importe_IVA1,SUM(Documentos_Cabecera.Importe_IVA2) AS Importe_IVA2, " +
                        "SUM(Documentos_Cabecera.Importe_IVA3) AS Importe_IVA3,SUM(Documentos_Cabecera.Importe_IVA4) AS Importe_IVA4, " +
                        "SUM(Documentos_Cabecera.Importe_IVA5) AS Importe_IVA5, " +
                        "Documentos_Cabecera.Serie"
            sFrom = "Documentos_Cabecera LEFT OUTER JOIN Terminales ON Documentos_Cabecera.Terminal = Terminales.Codigo"
            Dim sGroupDetalle As String = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, Terminales.Descripcion, Documentos_Cabecera.IVA5," +
                "Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4, Documentos_Cabecera.Serie"

            ' The loop below depends on this order (Tipo, Terminal, Serie, NumInicial): rows of
            ' one type and terminal arrive together, and their series runs are contiguous.
            Ta.FillMasivo(oDtResumenDiario, sSelect, sFrom, sWhere, "Tipo,Terminal,Serie,NumInicial", False, True, sGroupDetalle)

            ' nB1 and nBN hold the running total and ticket count of the current run. The three
            ' 100-slot arrays hold, per slot, one tax rate with its summed base and tax for the
            ' current terminal and type.
            Dim nLineaIva As Integer = 0
            Dim nLineaListado As Integer = 0
            Dim nB1 As Decimal = 0
            Dim nBN As Decimal = 0

            Dim aBaseIVA(99) As Decimal
            Dim aIVA(99) As Decimal
            Dim aImporteIVA(99) As Decimal

            Dim nIVA As Integer = 0
            Dim nTerminalAnt As Decimal = 0
            Dim nTipoAnt As Integer = 0
            Dim sNumInicial As String = ""
            Dim sNumFinal As String = ""
            Dim nSumaNF As Decimal = 0
            Dim sSerieAnt As String = ""
            For Each oResumenDiarioRow In oDtResumenDiario
                ' Set only when empty, which means the first row; later runs take their first
                ' number from the row that opens them, at the point where the previous run is
                ' written.
                If sNumInicial.Trim = "" Then sNumInicial = oResumenDiarioRow.NumInicial
                Dim bEstaVacio As Boolean = False
                ' A series change closes the previous run. bEstaVacio records that the run was
                ' just written, so the terminal and type check below does not write it a second
                ' time.
                If sSerieAnt <> "" Then
                    If oResumenDiarioRow.Serie <> sSerieAnt Then
                        nLineaListado += 1
                        ' The row carries the previous row's terminal, type, series and
                        ' description, because those variables are updated only further down the
                        ' loop.
                        DtListado.AddGeneralRow(nLineaListado, CapaUtil.zSQL.FechaMinima, nB1, nBN, nTerminalAnt, 0, 0, 0, 0, 0, 0, 0, nTipoAnt, 0, 0, 0, 0, sNumInicial, sNumFinal,
                                  sTerminal, sSerieAnt, "", "", "", "", "", "")
                        nB1 = 0
                        nBN = 0
                        sNumInicial = oResumenDiarioRow.NumInicial
                        sNumFinal = ""
                        bEstaVacio = True
                    End If
                End If

                ' On the first row both previous values are zero, so no break happens. A change of
                ' terminal or type writes the pending run, unless the series check already did,
                ' and then flushes the tax totals. Tax totals therefore cover all series of a
                ' terminal and type, and each DtIvas row carries the series of the last row read.
                If (nTerminalAnt > 0 AndAlso oResumenDiarioRow.Terminal <> nTerminalAnt) Or (nTipoAnt > 0 AndAlso oResumenDiarioRow.Tipo <> nTipoAnt) Then
                    If Not bEstaVacio Then
                        nLineaListado += 1
                        DtListado.AddGeneralRow(nLineaListado, CapaUtil.zSQL.FechaMinima, nB1, nBN, nTerminalAnt, 0, 0, 0, 0, 0, 0, 0, nTipoAnt, 0, 0, 0, 0, sNumInicial, sNumFinal,
                                  sTerminal, sSerieAnt, "", "", "", "", "", "")
                        nB1 = 0
                        nBN = 0
                        sNumInicial = oResumenDiarioRow.NumInicial
                        sNumFinal = ""
                    End If
                    ' Only slots with a non-zero base become rows; each row is labelled with
                    ' NombreImpuesto.
                    For nIVA = 0 To 99
                        If aBaseIVA(nIVA) <> 0 Then
                            nLineaIva += 1
                            DtIvas.AddIvaRow(nLineaIva, CapaUtil.zSQL.FechaMinima, aIVA(nIVA), aBaseIVA(nIVA), aImporteIVA(nIVA), nTipoAnt, 0, 0, NombreImpuesto, sSerieAnt, "", nTerminalAnt)
                        End If
                    Next
                    ' Clearing the rates as well as the amounts frees every slot, so the next
                    ' terminal's rates are placed from slot 0 again.
                    For nIVA = 0 To 99
                        aBaseIVA(nIVA) = 0
                        aIVA(nIVA) = 0
                        aImporteIVA(nIVA) = 0
                    Next
                End If
                nB1 += oResumenDiarioRow.Total_Documento
                nBN += oResumenDiarioRow.NumTic
                ' NumFinal is kept as text but compared as a number with CDec, so the run keeps
                ' its highest final number: "120" stays ahead of a later "95". A non-numeric value
                ' would make CDec throw.
                If sNumFinal <> "" Then
                    nSumaNF = CDec(sNumFinal)
                    If CDec(oResumenDiarioRow.NumFinal) > nSumaNF Then
                        sNumFinal = oResumenDiarioRow.NumFinal
                    End If
                Else
                    sNumFinal = oResumenDiarioRow.NumFinal
                End If

                nTipoAnt = oResumenDiarioRow.Tipo
                nTerminalAnt = oResumenDiarioRow.Terminal
                sSerieAnt = oResumenDiarioRow.Serie


                ' The description is updated only after any pending run is written, so that run
                ' gets the previous terminal's description.
                If Not oResumenDiarioRow.IsDescripcionNull Then sTerminal = oResumenDiarioRow.Descripcion Else sTerminal = ""
                'Si hay bases multibles las sumamos:
                If oResumenDiarioRow.Base1 <> 0 Then
                    nIVA = 0
                    For i = 0 To 99
                        If aIVA(i) = oResumenDiarioRow.IVA1 Then
                            nIVA = i
                            Exit For
                        Else
                            If aIVA(i) <> 0 Then nIVA = i + 1
                        End If
                    Next
                    aIVA(nIVA) = oResumenDiarioRow.IVA1
                    aBaseIVA(nIVA) += oResumenDiarioRow.Base1
                    aImporteIVA(nIVA) += oResumenDiarioRow.Importe_IVA1
                End If
                ' Each of the five rate columns repeats the same slot search, so one grouped
                ' header row can add to as many as five slots.
                If oResumenDiarioRow.Base2 <> 0 Then
                    nIVA = 0
                    For i = 0 To 99
                        If aIVA(i) = oResumenDiarioRow.IVA2 Then
                            nIVA = i
                            Exit For
                        Else
                            If aIVA(i) <> 0 Then nIVA = i + 1
                        End If
                    Next
                    aIVA(nIVA) = oResumenDiarioRow.IVA2
                    aBaseIVA(nIVA) += oResumenDiarioRow.Base2
                    aImporteIVA(nIVA) += oResumenDiarioRow.Importe_IVA2
                End If
                If oResumenDiarioRow.Base3 <> 0 Then
                    nIVA = 0
                    For i = 0 To 99
                        If aIVA(i) = oResumenDiarioRow.IVA3 Then
                            nIVA = i
                            Exit For
                        Else
                            If aIVA(i) <> 0 Then nIVA = i + 1
                        End If
                    Next
                    aIVA(nIVA) = oResumenDiarioRow.IVA3
                    aBaseIVA(nIVA) += oResumenDiarioRow.Base3
                    aImporteIVA(nIVA) += oResumenDiarioRow.Importe_IVA3
                End If
                If oResumenDiarioRow.Base4 <> 0 Then
                    nIVA = 0
                    For i = 0 To 99
                        If aIVA(i) = oResumenDiarioRow.IVA4 Then
                            nIVA = i
                            Exit For
                        Else
                            If aIVA(i) <> 0 Then nIVA = i + 1
                        End If
                    Next
                    aIVA(nIVA) = oResumenDiarioRow.IVA4
                    aBaseIVA(nIVA) += oResumenDiarioRow.Base4
                    aImporteIVA(nIVA) += oResumenDiarioRow.Importe_IVA4
                End If
                If oResumenDiarioRow.Base5 <> 0 Then
                    nIVA = 0
                    For i = 0 To 99
                        If aIVA(i) = oResumenDiarioRow.IVA5 Then
                            nIVA = i
                            Exit For
                        Else
                            If aIVA(i) <> 0 Then nIVA = i + 1
                        End If
                    Next
                    aIVA(nIVA) = oResumenDiarioRow.IVA5
                    aBaseIVA(nIVA) += oResumenDiarioRow.Base5
                    aImporteIVA(nIVA) += oResumenDiarioRow.Importe_IVA5
                End If
            Next

            ' After the loop, the last run and its tax totals are still pending. They are written
            ' only if a type and terminal were seen, so an empty result writes nothing.
            If nTerminalAnt > 0 AndAlso nTipoAnt > 0 Then
                nLineaListado += 1
                DtListado.AddGeneralRow(nLineaListado, CapaUtil.zSQL.FechaMinima, nB1, nBN, nTerminalAnt, 0, 0, 0, 0, 0, 0, 0, nTipoAnt, 0, 0, 0, 0, sNumInicial, sNumFinal,
                          sTerminal, sSerieAnt, "", "", "", "", "", "")
                nB1 = 0
                nBN = 0
                sNumInicial = ""
                sNumFinal = ""
                For nIVA = 0 To 99
                    If aBaseIVA(nIVA) <> 0 Then
                        nLineaIva += 1
                        DtIvas.AddIvaRow(nLineaIva, CapaUtil.zSQL.FechaMinima, aIVA(nIVA), aBaseIVA(nIVA), aImporteIVA(nIVA), nTipoAnt, 0, 0, NombreImpuesto, sSerieAnt, "", nTerminalAnt)
                    End If
                Next
                For nIVA = 0 To 99
                    aBaseIVA(nIVA) = 0
                    aIVA(nIVA) = 0
                    aImporteIVA(nIVA) = 0
                Next
            End If

            ' The second filter matches the chosen shift exactly, without shift 0, and has no
            ' FacturacionBloqueada condition. All the cash line and subline queries below use it.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    sWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim sTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If sTerminales.Trim = "()" Then sTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    sWhere = sTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sWhere = sTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim sGrupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If sGrupos.Trim = "()" Then sGrupos = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    sWhere = sGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sWhere = sGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If


            '******************************************************************************  RESUMEN DIARIO DE FORMAS DE PAGO
            Dim sWhereCaja As String = sWhere & " AND Num_Concepto <> 999"
            ' Reads every column of the cash lines except concept 999, sorted by Terminal and
            ' FormaPago; this table is bound as it stands.
            Ta.FillMasivo(DtResumenCaja, "*", "Caja_Lineas", sWhereCaja, "Terminal,FormaPago", False, True, "")
            ' When set, archived periods of the selected terminals whose start date lies inside
            ' the date range are re-copied and their lines of the chosen shift and concepts merged
            ' into the table read from the database.
            Dim sTurnoArchivo As String = If(ParametroSQL("Turno") = "'T'", "", " AND Turno = " & ParametroSQL("Turno"))
            ' For each terminal that ObtenerTerminales returns for the same selection, setting
            ' iPeriodoCopiaHastaSeguimiento prepares oSG before bCopiaDePeriodosNecesarios and the
            ' period start date are read. Merge with preserveChanges False lets archived values
            ' replace rows that share a primary key and adds the others.
            If CierreCentralizado Then    'COGEMOS LAS DE ARCHIVO
                Dim oSG As New CashClosing(True, True, True, False)
                Dim nActualizableNube As Decimal = 0
                For Each nFila In TerminalMaintenanceValidator.ObtenerTerminales(ParametroSQL("OpcionListar"), ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"))
                    If nFila > nActualizableNube Then nActualizableNube = nFila
                    oSG.iPeriodoCopiaHastaSeguimiento = nFila
                    If oSG.bCopiaDePeriodosNecesarios Then
                        If oSG.dtFecha_Inicial_Periodo >= ParametroDate("FechaInicial") AndAlso oSG.dtFecha_Inicial_Periodo <= ParametroDate("FechaFinal") Then
                            oSG.RecopiarArchivos()
                            ' The DataView repeats the concept condition and, through
                            ' sTurnoArchivo, the shift condition, because the archived lines have
                            ' not passed through the SQL filter.
                            DtResumenCaja.Merge(New DataView(oSG.Lin(1), "Num_Concepto <> 999" & sTurnoArchivo, "", DataViewRowState.CurrentRows).ToTable(), False)
                        End If
                    End If
                Next
            End If

            ' The per-form arrays are indexed directly by FormaPago, so payment-form codes must
            ' lie between 0 and 99; a larger code throws IndexOutOfRangeException. aImporteFP
            ' stores the form's own code as a marker that the slot is in use.
            Dim oDtRDFP As New CapaDatos.DsCaja.Caja_LineasDataTable
            Dim nLineaListadoFP As Decimal = 0
            Dim oDtSubListadoFP As New CapaDatosProcesos.DsInformesTres.DtCajaSubFPDataTable()
            Dim aImporteFP(99) As Decimal
            Dim aDescFP(99) As String
            Dim aBaseFP(99) As Decimal
            Dim aNumDedvuelFact(99) As Decimal

            Dim sTerminalAnt2 As Decimal = -1


            sFrom = "Caja_Lineas"
            ' Only concepts up to 101, plus 106, are read here, and they are ordered by FormaPago
            ' alone.
            Dim sFullWhere As String = sWhere & " AND (Num_Concepto <= 101 OR Num_Concepto = 106)"
            Ta.FillMasivo(oDtRDFP, "*", sFrom, sFullWhere, "FormaPago", False, True, "")
            ' The same archive merge as for DtResumenCaja, using this query's concept filter.
            If CierreCentralizado Then    'COGEMOS LAS DE ARCHIVO
                Dim oSG As New CashClosing(True, True, True, False)
                Dim nActualizableNube As Decimal = 0
                For Each nFila In TerminalMaintenanceValidator.ObtenerTerminales(ParametroSQL("OpcionListar"), ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"))
                    If nFila > nActualizableNube Then nActualizableNube = nFila
                    oSG.iPeriodoCopiaHastaSeguimiento = nFila
                    If oSG.bCopiaDePeriodosNecesarios Then
                        If oSG.dtFecha_Inicial_Periodo >= ParametroDate("FechaInicial") AndAlso oSG.dtFecha_Inicial_Periodo <= ParametroDate("FechaFinal") Then
                            oSG.RecopiarArchivos()
                            oDtRDFP.Merge(New DataView(oSG.Lin(1), "(Num_Concepto <= 101 OR Num_Concepto = 106)" & sTurnoArchivo, "", DataViewRowState.CurrentRows).ToTable(), False)
                        End If
                    End If
                Next
            End If

            Dim oRowRDFP As CapaDatos.DsCaja.Caja_LineasRow

            ' Starting at 0 keeps the first row from triggering a write.
            sTerminalAnt2 = 0



            ' Any terminal change between consecutive rows writes each used slot as a DtResumenFP
            ' row for the previous terminal and clears the arrays. Rows come sorted by payment
            ' form, so a terminal that appears again later starts a fresh set of rows.
            For Each orow As DataRow In oDtRDFP.Select
                oRowRDFP = CType(orow, CapaDatos.DsCaja.Caja_LineasRow)
                If sTerminalAnt2 <> 0 And oRowRDFP.Terminal <> sTerminalAnt2 Then
                    'Grabamos Linea
                    For nFPX = 1 To 99
                        ' The loop starts at 1, and form 0 would store 0 as its marker, so payment
                        ' form 0 never produces a row.
                        If aImporteFP(nFPX) > 0 Then
                            nLineaListadoFP = nLineaListadoFP + 1
                            DtResumenFP.AddFpRow(nLineaListadoFP, CapaUtil.zSQL.FechaMinima, aNumDedvuelFact(nFPX), aBaseFP(nFPX), aImporteFP(nFPX), 0, 0, 0, aDescFP(nFPX), " ", " ", sTerminalAnt2)
                        End If
                    Next
                    For nFPX = 1 To 99
                        aImporteFP(nFPX) = 0
                        aDescFP(nFPX) = ""
                        aBaseFP(nFPX) = 0
                        aNumDedvuelFact(nFPX) = 0
                    Next

                End If

                Dim documentosTicketAverias As Integer

                Dim sNumConcepto As String
                Dim nPos As Integer
                ' For concepts 101 and 106, the document count is the number before the first
                ' space in Concepto, so "3 …" adds 3. Text with no space, or starting with a
                ' space, counts 0, and a non-numeric prefix makes CInt throw. Every other concept
                ' counts one document.
                If oRowRDFP.Num_Concepto = 101 Or oRowRDFP.Num_Concepto = 106 Then
                    nPos = oRowRDFP.Concepto.IndexOf(" "c)
                    If nPos > 0 Then
                        sNumConcepto = oRowRDFP.Concepto.Substring(0, nPos)
                    Else
                        sNumConcepto = "0"
                    End If
                    documentosTicketAverias = CInt(sNumConcepto)
                Else
                    documentosTicketAverias = 1    'Para que sume el documento
                End If

                ' The base is net cash per form: entries added, exits subtracted.
                aImporteFP(oRowRDFP.FormaPago) = oRowRDFP.FormaPago
                aDescFP(oRowRDFP.FormaPago) = oRowRDFP.Desc_FormaPago
                aBaseFP(oRowRDFP.FormaPago) += oRowRDFP.Importe_Entrada
                aBaseFP(oRowRDFP.FormaPago) -= oRowRDFP.Importe_Salida
                aNumDedvuelFact(oRowRDFP.FormaPago) += documentosTicketAverias

                sTerminalAnt2 = oRowRDFP.Terminal


            Next

            ' After the loop, the last terminal's slots are written; with no rows every marker is
            ' zero and nothing is written. The arrays are cleared so the subline pass starts
            ' empty.
            For nFPX = 1 To 99
                If aImporteFP(nFPX) > 0 Then
                    nLineaListadoFP = nLineaListadoFP + 1
                    DtResumenFP.AddFpRow(nLineaListadoFP, CapaUtil.zSQL.FechaMinima, aNumDedvuelFact(nFPX), aBaseFP(nFPX), aImporteFP(nFPX), 0, 0, 0, aDescFP(nFPX), " ", " ", sTerminalAnt2)
                End If
            Next
            For nFPX = 1 To 99
                aImporteFP(nFPX) = 0
                aDescFP(nFPX) = ""
                aBaseFP(nFPX) = 0
                aNumDedvuelFact(nFPX) = 0
            Next

            '******************************************************************************    SUBLINEAS DE FORMAS DE PAGO

            sTerminalAnt2 = -1


            ' Sublines use the exact-shift filter and are ordered by FormaPago; their rows
            ' continue the same DtResumenFP numbering.
            sSelect = "FormaPago, DescripcionFP, Importe, Terminal, Fecha, Linea"
            sFrom = "Caja_SubLineas"
            Ta.FillMasivo(oDtSubListadoFP, sSelect, sFrom, sWhere, "FormaPago", False, True, "")
            Dim oDTRowSubL As CapaDatosProcesos.DsInformesTres.DtCajaSubFPRow



            ' Because sTerminalAnt2 starts at -1, the first row triggers a write, but the arrays
            ' are still empty at that point, so nothing is added.
            For Each orow As DataRow In oDtSubListadoFP.Select
                oDTRowSubL = CType(orow, CapaDatosProcesos.DsInformesTres.DtCajaSubFPRow)
                If sTerminalAnt2 <> 0 And oDTRowSubL.Terminal <> sTerminalAnt2 Then
                    'Grabamos Linea
                    For nFPX = 1 To 99
                        If aImporteFP(nFPX) > 0 Then
                            nLineaListadoFP = nLineaListadoFP + 1
                            DtResumenFP.AddFpRow(nLineaListadoFP, CapaUtil.zSQL.FechaMinima, aNumDedvuelFact(nFPX), aBaseFP(nFPX), aImporteFP(nFPX), 0, 0, 0, aDescFP(nFPX), " ", " ", sTerminalAnt2)
                        End If
                    Next
                    For nFPX = 1 To 99
                        aImporteFP(nFPX) = 0
                        aDescFP(nFPX) = ""
                        aBaseFP(nFPX) = 0
                        aNumDedvuelFact(nFPX) = 0
                    Next

                End If

                ' ObtenerNumConcepto finds the concept of the parent cash line by terminal, date
                ' and line number. For concept 108 the amount is negated, so a 25.00 subline takes
                ' 25.00 off the form's base. Each subline counts as one document.
                Dim ImporteSub As Decimal = oDTRowSubL.Importe
                'Si es una devolución solo nos pasará importe y no lo multiplicaremos
                If ObtenerNumConcepto(oDTRowSubL.Terminal, oDTRowSubL.Fecha, oDTRowSubL.Linea) = 108 Then
                    ImporteSub = ImporteSub * -1
                End If

                aImporteFP(oDTRowSubL.FormaPago) = oDTRowSubL.FormaPago
                aDescFP(oDTRowSubL.FormaPago) = oDTRowSubL.DescripcionFP
                aBaseFP(oDTRowSubL.FormaPago) += ImporteSub
                aNumDedvuelFact(oDTRowSubL.FormaPago) += 1

                sTerminalAnt2 = oDTRowSubL.Terminal


            Next

            ' The last terminal's subline totals are written here; the arrays are not needed
            ' afterwards, so they are not cleared.
            For nFPX = 1 To 99
                If aImporteFP(nFPX) > 0 Then
                    nLineaListadoFP = nLineaListadoFP + 1
                    DtResumenFP.AddFpRow(nLineaListadoFP, CapaUtil.zSQL.FechaMinima, aNumDedvuelFact(nFPX), aBaseFP(nFPX), aImporteFP(nFPX), 0, 0, 9, aDescFP(nFPX), " ", " ", sTerminalAnt2)
                End If
            Next

            ' Numbering is requested for the ResumenCaja kind, keyed by the initial terminal,
            ' initial date and shift. Only a positive number sets Numeracion, together with its
            ' translated caption in DescNumeracion.
            If CBool(ParametroSQL("HayQueNumerarDos")) Then
                Dim nNumDos As Decimal = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenCaja, ParametroDec("TerminalInicial"), ParametroDate("FechaInicial"), ParametroDec("Turno"))
                If nNumDos > 0 Then
                    AsignarParametro("Numeracion", nNumDos, True)
                    AsignarParametro("DescNumeracion", Traducs.Traducs.Traduc(10797), False)
                End If
            End If

            ' The sublisting names xIvas, xResumenCaja and xResumenFP are the keys the report
            ' layout uses to find each table.
            EnlazarListado(DtListado)
            EnlazarSublistado("xIvas", DtIvas)
            EnlazarSublistado("xResumenCaja", DtResumenCaja)
            EnlazarSublistado("xResumenFP", DtResumenFP)

        End Sub

    End Class

End Class
