' Builds two shift-pivot sales reports over a terminal range and a date range taken from the
' listing parameters: one counts tickets and the other counts guests. Each report loads document
' headers grouped by terminal, date and shift. It then walks them day by day, folding the shift
' rows of each terminal into one output row with per-shift totals and counts. The same pivot is
' repeated for the range one year earlier, grouped only by terminal and shift, to fill a history
' sublisting. Finally it loads the terminals, sets the shift and terminal descriptions and the day
' count as report parameters, and binds the main table and both sublistings.
Imports CapaDatos
Imports CapaUtil

Public Class SalesReports
    ''' <summary>
    ''' Per-day, per-terminal report whose count columns hold the number of documents, from
    ''' COUNT(*), in each shift.
    ''' </summary>
    Class ShiftTicketCountReport : Inherits ParameterListing
        ''' <summary>
        ''' The rows passed to AddGeneralRow have this column order: row number, date, terminal,
        ''' three shift totals, three shift counts, then zero and empty-string placeholders.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' Output of the main listing, with one row per terminal per day that has data.
            Dim oDt As New DsInformes.GeneralDataTable

            ' Receives the grouped query result, with one row per terminal, date and shift
            ' carrying Total and NumTic.
            Dim oD As New DsListadosEspeciales.DtEspecial62DataTable

            Dim [oR] As DsListadosEspeciales.DtEspecial62Row
            Dim sWhere As String = ""

            ' ParametroSQL returns the value already quoted, so the comparison is against the
            ' quoted text 'T', which keeps every shift; any other value adds an equality filter on
            ' Turno.
            If ParametroSQL("Turno") = "'T'" Then
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If
            ' Both branches share this filter, so it is appended once after the branch.
            sWhere &= " AND Personal = 'False'"
            '... Lo cargamos
            Ta.FillMasivo(oD, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, SUM(Documentos_Cabecera.Total_Documento) AS Total, Documentos_Cabecera.Turno, COUNT(*) AS NumTic", _
                        "Documentos_Cabecera", sWhere, "Fecha", False, True, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Turno")

            '... Definimos las tablas que actuan como "pivot".
            Dim oTotal(3), oNumComensales(3) As Decimal
            ' oAnt holds the terminal whose values are pending in oTotal and oNumComensales, which
            ' have one slot per shift at indexes 1 to 3; zero means nothing is pending, which is
            ' what the flush checks test.
            Dim oAnt As Decimal = 0

            '... Evaluamos las fechas
            Dim indice As Integer = 0
            ' The DateTime values drive the day-by-day loop, separately from the SQL-formatted
            ' parameters used in the query.
            Dim oFechaIni As DateTime = ParametroDate("FechaInicial")
            Dim oFechaFin As DateTime = ParametroDate("FechaFinal")
            Dim oFechaWork As DateTime
            Dim SWhereDia As String
            ' Counts the days visited, both ends included: the 1st to the 3rd gives 3, and a start
            ' after the end gives 0.
            Dim TotalDias As Decimal = 0

            ' Days without documents add no rows but are still counted in TotalDias.
            Do While oFechaIni <= oFechaFin

                ' This filters the in-memory table rather than the database, so the date is
                ' formatted with zSQL.FechaMem for a DataTable.Select expression.
                SWhereDia = "Fecha = " & zSQL.FechaMem(oFechaIni)
                ' Sorting by Terminal then Turno keeps the shifts of each terminal adjacent, which
                ' the change-of-terminal test below depends on.
                Dim aRows As DataRow() = oD.Select(SWhereDia, "Terminal,Turno")
                For Each [oR] In aRows

                    ' Shifts above 3 are skipped because the arrays and the output row only hold
                    ' shifts 1 to 3.
                    If [oR].Turno <= 3 Then
                        ' Example rows: (terminal 1, shift 1, 100, 5), (1, 2, 50, 3) and (2, 1,
                        ' 80, 4). The first finds oAnt at 0 and only stores. The second stores
                        ' shift 2. The third sees terminal 2 differ from 1, writes terminal 1 with
                        ' totals 100, 50, 0 and counts 5, 3, 0, then stores its own values.
                        If oAnt > 0 Then
                            If oAnt <> [oR].Terminal Then
                                indice = indice + 1
                                oFechaWork = oFechaIni
                                '... Ticket, Fecha, oAnt, Esp.
                                oDt.AddGeneralRow(indice, oFechaWork, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                                ' Resetting all three shifts stops a shift that the next terminal
                                ' lacks from inheriting the previous terminal's value.
                                oTotal(1) = Decimal.Zero
                                oTotal(2) = Decimal.Zero
                                oTotal(3) = Decimal.Zero
                                oNumComensales(1) = Decimal.Zero
                                oNumComensales(2) = Decimal.Zero
                                oNumComensales(3) = Decimal.Zero
                            End If
                        End If
                        ' Plain assignment is enough because the query groups by terminal, date
                        ' and shift, so each shift of a terminal appears at most once per day.
                        oTotal([oR].Turno) = [oR].Total
                        oNumComensales([oR].Turno) = [oR].NumTic
                        oAnt = [oR].Terminal
                    End If
                Next

                '... Insertamos la última terminal del día.
                If oAnt <> Decimal.Zero Then
                    ' Flushes the terminal still pending after the day's last row; in the example
                    ' above this writes terminal 2 with total 80 and count 4 in shift 1.
                    indice = indice + 1
                    oFechaWork = oFechaIni
                    oDt.AddGeneralRow(indice, oFechaWork, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                    oTotal(1) = Decimal.Zero
                    oTotal(2) = Decimal.Zero
                    oTotal(3) = Decimal.Zero
                    oNumComensales(1) = Decimal.Zero
                    oNumComensales(2) = Decimal.Zero
                    oNumComensales(3) = Decimal.Zero
                End If
                ' Clearing oAnt per day means the first row of the next day never flushes a
                ' terminal from the previous day.
                oAnt = Decimal.Zero
                oFechaIni = oFechaIni.AddDays(1)
                TotalDias = TotalDias + 1
            Loop

            '--- Repetimos el listado para el año anterior
            Dim oDtHis As New DsInformes.GeneralDataTable

            ' History rows carry no real date because the previous-year query is not grouped by
            ' date.
            Dim oDHis As New DsListadosEspeciales.DtEspecial62HisDataTable

            '... Evaluamos las fechas
            Dim oRHis As DsListadosEspeciales.DtEspecial62HisRow
            ' The same range is moved back one year; AddYears turns a 29 February bound into 28
            ' February.
            oFechaIni = ParametroDate("FechaInicial")
            oFechaIni = oFechaIni.AddYears(-1)
            oFechaFin = ParametroDate("FechaFinal")
            oFechaFin = oFechaFin.AddYears(-1)

            ' The filters match the current-year query, but the date range is built with
            ' zSQL.FechaEntre from the shifted DateTime values.
            If ParametroSQL("Turno") = "'T'" Then
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & zSQL.FechaEntre("Fecha", oFechaIni, oFechaFin)
            Else
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND " & zSQL.FechaEntre("Fecha", oFechaIni, oFechaFin)
            End If
            sWhere &= " AND Personal = 'False'"

            ' The history pivot starts with nothing pending, like each day of the main loop.
            oAnt = 0
            '... Lo cargamos
            Dim oTa As New zTableAdapter
            ' Grouping by terminal and shift only sums the totals and counts of each terminal over
            ' the whole previous-year range.
            oTa.FillMasivo(oDHis, "Documentos_Cabecera.Terminal, SUM(Documentos_Cabecera.Total_Documento) AS Total, Documentos_Cabecera.Turno, COUNT(*) AS NumTic", _
                        "Documentos_Cabecera", sWhere, "", False, True, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Turno")

            ' The empty filter takes every row; the sort again keeps the shifts of each terminal
            ' together.
            Dim aRowsHis As DataRow() = oDHis.Select("", "Terminal,Turno")
            For Each oRHis In aRowsHis
                If oRHis.Turno <= 3 Then
                    If oAnt > 0 Then
                        If oAnt <> oRHis.Terminal Then
                            ' indice is not reset, so history rows continue numbering after the
                            ' last main-listing row.
                            indice = indice + 1
                            ' There is no per-day breakdown here, so the row date is filled with
                            ' zSQL.FechaMinima.
                            oDtHis.AddGeneralRow(indice, zSQL.FechaMinima, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                            oTotal(1) = Decimal.Zero
                            oTotal(2) = Decimal.Zero
                            oTotal(3) = Decimal.Zero
                            oNumComensales(1) = Decimal.Zero
                            oNumComensales(2) = Decimal.Zero
                            oNumComensales(3) = Decimal.Zero
                        End If
                    End If
                    ' Here too each terminal and shift appears once, so assignment loses no value.
                    oTotal(oRHis.Turno) = oRHis.Total
                    oNumComensales(oRHis.Turno) = oRHis.NumTic
                    oAnt = oRHis.Terminal
                End If
            Next

            '... Insertamos la última terminal.
            If oAnt <> Decimal.Zero Then
                ' Writes the last terminal of the history result, which has no following terminal
                ' to trigger the flush.
                indice = indice + 1
                oDtHis.AddGeneralRow(indice, zSQL.FechaMinima, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                oTotal(1) = Decimal.Zero
                oTotal(2) = Decimal.Zero
                oTotal(3) = Decimal.Zero
                oNumComensales(1) = Decimal.Zero
                oNumComensales(2) = Decimal.Zero
                oNumComensales(3) = Decimal.Zero
            End If

            '---- Sacamos las terminales -------------------------------------------------------
            Dim oDtTerminales As New DsTerminales.TerminalesDataTable
            ' Loads every terminal, ordered by Codigo, for the xTerminales sublisting, without
            ' filtering by the selected range.
            Ta.FillMasivo(oDtTerminales, "*", "Terminales", "", "Codigo", False, True, "")

            ' Descriptions of the range bounds are looked up from the numeric parameter values for
            ' the report header.
            Dim TerminalIni As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            Dim TerminalFin As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            '... Titulos Comunes
            Dim DescTurno1 As String = ShiftDescriber.GetShiftDescription(1)
            Dim DescTurno2 As String = ShiftDescriber.GetShiftDescription(2)
            Dim DescTurno3 As String = ShiftDescriber.GetShiftDescription(3)
            ' Titles for shifts 1 to 3 match the three shift slots in each row.
            AsignarParametro("DescTurno1", DescTurno1, True)
            AsignarParametro("DescTurno2", DescTurno2, True)
            AsignarParametro("DescTurno3", DescTurno3, True)
            AsignarParametro("DescTermIni", TerminalIni, True)
            AsignarParametro("DescTermFin", TerminalFin, True)
            ' The same day count is passed under two parameter names.
            AsignarParametro("TotalDias", TotalDias, True)
            AsignarParametro("vTotalDias", TotalDias, True)
            AsignarParametro("xTitulo", TituloListado, True)
            ' The main table feeds the listing, and the terminal and history tables are bound as
            ' named sublistings.
            EnlazarListado(oDt)
            EnlazarSublistado("xTerminales", oDtTerminales)
            EnlazarSublistado("xHistorico", oDtHis)

        End Sub

    End Class
    ''' <summary>
    ''' Same structure as ShiftTicketCountReport; its count columns hold the sum of Comensales per
    ''' shift instead of the number of documents.
    ''' </summary>
    Class ShiftGuestCountReport : Inherits ParameterListing
        ''' <summary>
        ''' It differs from ShiftTicketCountReport.GenerarDatos only in the count expression of its
        ''' two queries, so changes to the pivot or row layout apply to both.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim oDt As New DsInformes.GeneralDataTable

            ' NumTic is filled here from SUM(Comensales), so despite its name it carries guest
            ' counts.
            Dim oD As New DsListadosEspeciales.DtEspecial62DataTable

            Dim [oR] As DsListadosEspeciales.DtEspecial62Row
            Dim sWhere As String = ""

            ' The quoted value 'T' keeps all shifts, as in the ticket report.
            If ParametroSQL("Turno") = "'T'" Then
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If
            ' Only documents with Personal = 'False' are kept, in both this query and the
            ' previous-year one.
            sWhere &= " AND Personal = 'False'"
            '... Lo cargamos
            Ta.FillMasivo(oD, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, SUM(Documentos_Cabecera.Total_Documento) AS Total, Documentos_Cabecera.Turno, SUM(Documentos_Cabecera.Comensales) AS NumTic", _
                        "Documentos_Cabecera", sWhere, "Fecha", False, True, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Turno")

            '... Definimos las tablas que actuan como "pivot".
            Dim oTotal(3), oNumComensales(3) As Decimal
            ' Marks the pending terminal; guest counts go into oNumComensales slots 1 to 3.
            Dim oAnt As Decimal = 0

            '... Evaluamos las fechas
            Dim indice As Integer = 0
            Dim oFechaIni As DateTime = ParametroDate("FechaInicial")
            Dim oFechaFin As DateTime = ParametroDate("FechaFinal")
            Dim oFechaWork As DateTime
            Dim SWhereDia As String
            ' Inclusive day count, reported as TotalDias and vTotalDias.
            Dim TotalDias As Decimal = 0

            Do While oFechaIni <= oFechaFin

                ' Each pass selects only that day's grouped rows from memory.
                SWhereDia = "Fecha = " & zSQL.FechaMem(oFechaIni)
                Dim aRows As DataRow() = oD.Select(SWhereDia, "Terminal,Turno")
                For Each [oR] In aRows

                    ' Shifts beyond 3 have no slot and are ignored.
                    If [oR].Turno <= 3 Then
                        If oAnt > 0 Then
                            ' Example: terminal 4 has 12 guests in shift 1 and 7 in shift 3, and
                            ' then terminal 5 appears; terminal 4 is written with counts 12, 0, 7.
                            If oAnt <> [oR].Terminal Then
                                indice = indice + 1
                                oFechaWork = oFechaIni
                                '... Ticket, Fecha, oAnt, Esp.
                                oDt.AddGeneralRow(indice, oFechaWork, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                                oTotal(1) = Decimal.Zero
                                oTotal(2) = Decimal.Zero
                                oTotal(3) = Decimal.Zero
                                oNumComensales(1) = Decimal.Zero
                                oNumComensales(2) = Decimal.Zero
                                oNumComensales(3) = Decimal.Zero
                            End If
                        End If
                        ' Assignment, not accumulation, relies on the grouping by terminal, date
                        ' and shift.
                        oTotal([oR].Turno) = [oR].Total
                        oNumComensales([oR].Turno) = [oR].NumTic
                        oAnt = [oR].Terminal
                    End If
                Next

                '... Insertamos la última terminal del día.
                If oAnt <> Decimal.Zero Then
                    ' Writes the day's last terminal, since no later row forces it out.
                    indice = indice + 1
                    oFechaWork = oFechaIni
                    oDt.AddGeneralRow(indice, oFechaWork, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                    oTotal(1) = Decimal.Zero
                    oTotal(2) = Decimal.Zero
                    oTotal(3) = Decimal.Zero
                    oNumComensales(1) = Decimal.Zero
                    oNumComensales(2) = Decimal.Zero
                    oNumComensales(3) = Decimal.Zero
                End If
                ' Each new day starts with nothing pending.
                oAnt = Decimal.Zero
                oFechaIni = oFechaIni.AddDays(1)
                TotalDias = TotalDias + 1
            Loop

            '--- Repetimos el listado para el año anterior
            Dim oDtHis As New DsInformes.GeneralDataTable

            Dim oDHis As New DsListadosEspeciales.DtEspecial62HisDataTable

            '... Evaluamos las fechas
            Dim oRHis As DsListadosEspeciales.DtEspecial62HisRow
            ' Previous-year bounds for the history sublisting.
            oFechaIni = ParametroDate("FechaInicial")
            oFechaIni = oFechaIni.AddYears(-1)
            oFechaFin = ParametroDate("FechaFinal")
            oFechaFin = oFechaFin.AddYears(-1)

            If ParametroSQL("Turno") = "'T'" Then
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & zSQL.FechaEntre("Fecha", oFechaIni, oFechaFin)
            Else
                sWhere = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND " & zSQL.FechaEntre("Fecha", oFechaIni, oFechaFin)
            End If
            sWhere &= " AND Personal = 'False'"

            ' A fresh pivot for the history rows.
            oAnt = 0
            '... Lo cargamos
            Dim oTa As New zTableAdapter
            ' Sums the guests of each terminal and shift over the whole shifted range.
            oTa.FillMasivo(oDHis, "Documentos_Cabecera.Terminal, SUM(Documentos_Cabecera.Total_Documento) AS Total, Documentos_Cabecera.Turno, SUM(Documentos_Cabecera.Comensales) AS NumTic", _
                        "Documentos_Cabecera", sWhere, "", False, True, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Turno")

            Dim aRowsHis As DataRow() = oDHis.Select("", "Terminal,Turno")
            For Each oRHis In aRowsHis
                If oRHis.Turno <= 3 Then
                    If oAnt > 0 Then
                        If oAnt <> oRHis.Terminal Then
                            ' Numbering continues from the main listing.
                            indice = indice + 1
                            ' History rows span the whole range, so they take zSQL.FechaMinima as
                            ' their date.
                            oDtHis.AddGeneralRow(indice, zSQL.FechaMinima, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                            oTotal(1) = Decimal.Zero
                            oTotal(2) = Decimal.Zero
                            oTotal(3) = Decimal.Zero
                            oNumComensales(1) = Decimal.Zero
                            oNumComensales(2) = Decimal.Zero
                            oNumComensales(3) = Decimal.Zero
                        End If
                    End If
                    oTotal(oRHis.Turno) = oRHis.Total
                    oNumComensales(oRHis.Turno) = oRHis.NumTic
                    oAnt = oRHis.Terminal
                End If
            Next

            '... Insertamos la última terminal.
            If oAnt <> Decimal.Zero Then
                ' Flushes the last terminal of the history result.
                indice = indice + 1
                oDtHis.AddGeneralRow(indice, zSQL.FechaMinima, oAnt, oTotal(1), oTotal(2), oTotal(3), oNumComensales(1), oNumComensales(2), oNumComensales(3), Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", "")
                oTotal(1) = Decimal.Zero
                oTotal(2) = Decimal.Zero
                oTotal(3) = Decimal.Zero
                oNumComensales(1) = Decimal.Zero
                oNumComensales(2) = Decimal.Zero
                oNumComensales(3) = Decimal.Zero
            End If

            '---- Sacamos las terminales -------------------------------------------------------
            Dim oDtTerminales As New DsTerminales.TerminalesDataTable
            ' All terminals, ordered by Codigo, for the xTerminales sublisting.
            Ta.FillMasivo(oDtTerminales, "*", "Terminales", "", "Codigo", False, True, "")

            ' Header descriptions for the first and last terminal of the range.
            Dim TerminalIni As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            Dim TerminalFin As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            '... Titulos Comunes
            Dim DescTurno1 As String = ShiftDescriber.GetShiftDescription(1)
            Dim DescTurno2 As String = ShiftDescriber.GetShiftDescription(2)
            Dim DescTurno3 As String = ShiftDescriber.GetShiftDescription(3)
            ' Shift titles for the three count and total columns.
            AsignarParametro("DescTurno1", DescTurno1, True)
            AsignarParametro("DescTurno2", DescTurno2, True)
            AsignarParametro("DescTurno3", DescTurno3, True)
            AsignarParametro("DescTermIni", TerminalIni, True)
            AsignarParametro("DescTermFin", TerminalFin, True)
            AsignarParametro("TotalDias", TotalDias, True)
            AsignarParametro("vTotalDias", TotalDias, True)
            AsignarParametro("xTitulo", TituloListado, True)
            ' Binds the main listing and the xTerminales and xHistorico sublistings, as in the
            ' ticket report.
            EnlazarListado(oDt)
            EnlazarSublistado("xTerminales", oDtTerminales)
            EnlazarSublistado("xHistorico", oDtHis)

        End Sub

    End Class
End Class
