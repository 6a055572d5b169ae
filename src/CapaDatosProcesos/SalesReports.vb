' Builds a two-period sales report: document lines and ticket headers of Tipo 1 and 6 are read for
' the chosen dates and for the same dates shifted back one year. They are then folded into a
' per-department table and an hourly sublist. GenerarDatos loads each period's lines with one
' query, takes the distinct terminals from the current period only, and handles those terminals
' one by one. For each terminal it merges both periods' department lists, sums amounts and units
' per department, then loads that terminal's ticket headers per period and counts them by hour
' slot.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports

    ''' <summary>
    ''' Fills a per-department table for each terminal (OpcionListar "T") or terminal list (OpcionListar "L"), with
    ''' the chosen period beside the same dates one year earlier. It also fills an hourly sublist of
    ''' bar (Tipo 1) and table (Tipo 6) tickets for both periods.
    ''' </summary>
    Public Class DepartmentHourlySalesReport
        Inherits ParameterListing
        ''' <summary>The terminal option of the listing: T a range of terminals, L a list.</summary>
        Private ReadOnly Property OpcionListar As String
            Get
                Return CStr(Parametro("OpcionListar"))
            End Get
        End Property

        ''' <summary>
        ''' Works in a fixed order: build the previous-year date strings, fill lineasPer1 and
        ''' lineasPer2, derive the terminal list, then loop over terminals to fill tablaDepar and
        ''' tablaHoras. Bar and table totals are never reset inside the loop, so they hold the sum
        ''' over every terminal when they are passed as parameters at the end.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim lineasPer1 As New DsDocumentos.Documentos_LineasDataTable
            Dim lineasPer2 As New DsDocumentos.Documentos_LineasDataTable
            Dim linea1 As DsDocumentos.Documentos_LineasRow
            Dim linea2 As DsDocumentos.Documentos_LineasRow
            Dim tablaDepar As New DsInformes.FpDataTable
            Dim adaptador As New zTableAdapter
            Dim desdek As Date
            Dim hastak As Date
            Dim desdefa As Date
            Dim hastafa As Date
            Dim fechaDesdeB, fechaHastaB As String
            Dim departamentos As Decimal() = Nothing
            Dim nombresDepar As String() = Nothing
            Dim cmes As String = ""
            Dim cdia As String = ""
            Dim tics() As Decimal = Nothing
            desdek = CDate(Parametro("FechaInicial"))
            hastak = CDate(Parametro("FechaFinal"))
            ' Both bounds move back exactly one year through Date.AddYears, so a 29 February bound
            ' becomes 28 February in the earlier year.
            desdefa = desdek.AddYears(-1)
            hastafa = hastak.AddYears(-1)
            Dim filtro As String
            Dim numTerm As Integer
            Dim terminalAnt As Decimal
            Dim franja As String
            Dim hora As Integer
            Dim counter As Integer
            Dim numTic As Integer
            Dim impTic As Decimal
            Dim paradep As DsInformes.DeparPlusRow()
            Dim tablaHoras As DsInformes.DeparPlusDataTable
            Dim totBarra As Decimal
            Dim totMesa As Decimal
            Dim numBarra As Decimal
            Dim numMesa As Decimal
            Dim totBarra2 As Decimal
            Dim totMesa2 As Decimal
            Dim numBarra2 As Decimal
            Dim numMesa2 As Decimal
            Dim pubcounta As Integer
            Dim pubcol As Decimal
            Dim criT1 As Decimal
            Dim criT2 As Decimal
            Dim criN1 As Decimal
            Dim coa As Integer
            Dim bgo As Boolean
            Dim que As DsInformes.FpRow()
            Dim cabPer1 As DsDocumentos.Documentos_CabeceraDataTable
            Dim cabPer2 As DsDocumentos.Documentos_CabeceraDataTable
            Dim perio1 As String
            Dim perio0 As Decimal
            Dim perio2 As Integer
            Dim perio3 As String
            Dim j As Integer

            ' Builds the previous-year bounds as quoted yyyyMMdd literals, because ParametroSQL
            ' only formats the current-period parameters. For example day 5 and month 3 pad to
            ' "05" and "03", giving "'" & year & "0305'".
            Dim num As Integer = desdefa.Day
            cdia = num.ToString().PadLeft(2, "0"c)
            num = desdefa.Month
            cmes = num.ToString().PadLeft(2, "0"c)
            fechaDesdeB = "'" & desdefa.Year & cmes & cdia & "'"
            num = hastafa.Day
            cdia = num.ToString().PadLeft(2, "0"c)
            num = hastafa.Month
            cmes = num.ToString().PadLeft(2, "0"c)
            fechaHastaB = "'" & hastafa.Year & cmes & cdia & "'"

            filtro = ""
            ' Only "T" and "L" set a filter. Any other OpcionListar value leaves filtro as "".
            Select Case OpcionListar
                Case "T"

                    ' Current-period line filter for a terminal range: only Tipo 1 and 6
                    ' documents, within both the terminal and department ranges and the chosen
                    ' dates.
                    filtro = "(Tipo = 1 OR Tipo = 6) AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Departamento > = " & ParametroSQL("DeparInicial") & " AND Departamento <= " & ParametroSQL("DeparFinal")

            End Select
            Select Case OpcionListar
                Case "L"
                    Dim terminales As String
                    terminales = ""
                    ' The terminal condition comes from FiltroLocalesTerminales for the given
                    ' bounds. An empty "()" result is replaced by a condition on terminal 0, so
                    ' the SQL stays valid and matches only that terminal.
                    terminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                    If terminales.Trim = "()" Then terminales = " (Terminal = 0) "
                    ' The terminal condition is glued between "AND" keywords with no spaces of its
                    ' own, so it must carry its own leading and trailing spaces, as the "
                    ' (Terminal = 0) " fallback does.
                    filtro = "(Tipo = 1 OR Tipo = 6) AND" & terminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Departamento > = " & ParametroSQL("DeparInicial") & " AND Departamento <= " & ParametroSQL("DeparFinal")

            End Select
            ' One query loads every current-period line that matches, ordered by department. All
            ' later per-terminal and per-department work filters this table in memory.
            adaptador.FillMasivo(lineasPer1, "*", "Documentos_Lineas", filtro, "Departamento", False, True, "")


            Select Case OpcionListar
                Case "T"

                    ' Same filter as the current period, but the dates are the previous-year
                    ' literals built above.
                    filtro = "(Tipo = 1 OR Tipo = 6) AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & fechaDesdeB & " AND Fecha <= " & fechaHastaB & " AND Departamento > = " & ParametroSQL("DeparInicial") & " AND Departamento <= " & ParametroSQL("DeparFinal")

            End Select
            Select Case OpcionListar
                Case "L"
                    Dim terminales As String
                    terminales = ""
                    terminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                    If terminales.Trim = "()" Then terminales = " (Terminal = 0) "
                    filtro = "(Tipo = 1 OR Tipo = 6) AND" & terminales & "AND Fecha >= " & fechaDesdeB & " AND Fecha <= " & fechaHastaB & " AND Departamento > = " & ParametroSQL("DeparInicial") & " AND Departamento <= " & ParametroSQL("DeparFinal")

            End Select
            ' Loads the previous-year lines into a separate table, so each department can be
            ' summed per period.
            adaptador.FillMasivo(lineasPer2, "*", "Documentos_Lineas", filtro, "Departamento", False, True, "")

            numTerm = -1
            terminalAnt = -1
            ' Sorting by terminal puts equal terminals next to each other, so comparing each row
            ' with terminalAnt is enough to find distinct values. For example terminals 3, 3, 7
            ' give tics = {3, 7} and numTerm = 1.
            Dim filas As DataRow() = lineasPer1.Select("", "Terminal")
            ' Only current-period lines feed tics. A terminal with sales only in the previous year
            ' gets no rows, and if lineasPer1 is empty numTerm stays -1 and the terminal loop does
            ' not run.
            For num = 0 To filas.Length - 1
                linea1 = filas(num)
                If linea1.Terminal <> terminalAnt Then
                    terminalAnt = linea1.Terminal
                    numTerm += 1
                    If numTerm = 0 Then
                        tics = New Decimal(0) {}
                    Else
                        ReDim Preserve tics(numTerm)
                    End If
                    tics(numTerm) = terminalAnt
                End If
            Next


            franja = ""
            hora = 0
            counter = 0
            numTic = 0
            impTic = 0
            tablaHoras = New DsInformes.DeparPlusDataTable
            totBarra = 0
            totMesa = 0
            numBarra = 0
            numMesa = 0
            totBarra2 = 0
            totMesa2 = 0
            numBarra2 = 0
            numMesa2 = 0
            pubcounta = -1
            pubcol = -1
            criT1 = 0
            criT2 = 0
            criN1 = 0
            coa = 0
            cabPer1 = New DsDocumentos.Documentos_CabeceraDataTable
            cabPer2 = New DsDocumentos.Documentos_CabeceraDataTable
            perio1 = ""
            perio0 = 0
            perio2 = 0
            perio3 = ""
            Dim llin As Integer
            ' Per terminal: build the department list, sum both periods per department into
            ' tablaDepar, then count that terminal's tickets by hour for both periods into
            ' tablaHoras.
            For llin = 0 To numTerm
                ' Department accumulators and the distinct-department scan state are reset for
                ' each terminal. The bar and table ticket totals are deliberately left running.
                criT1 = 0
                criT2 = 0
                criN1 = 0
                coa = 0
                pubcol = -1
                pubcounta = -1
                departamentos = Nothing
                nombresDepar = Nothing
                ' Sorted by department, so a change from pubcol marks a new department.
                ' departamentos and nombresDepar grow in step and share the same index.
                Dim ledep As DataRow() = lineasPer1.Select("Terminal = " & tics(llin), "Departamento")
                Dim lin As Integer
                For lin = 0 To ledep.Length - 1
                    linea1 = ledep(lin)
                    If linea1.Departamento <> pubcol Then
                        pubcol = linea1.Departamento
                        pubcounta += 1
                        If pubcounta = 0 Then
                            departamentos = New Decimal(0) {}
                            nombresDepar = New String(0) {}
                        Else
                            ReDim Preserve departamentos(pubcounta)
                            ReDim Preserve nombresDepar(pubcounta)
                        End If
                        departamentos(pubcounta) = pubcol
                        nombresDepar(pubcounta) = DepartmentLookup.ObtenerDescripcion(pubcol, True)
                    End If
                Next

                pubcol = -1
                ' Previous-year departments are appended only when a linear search over
                ' departamentos finds no match. The list ends up as current-year departments in
                ' order, followed by departments seen only in the previous year.
                Dim row2 As DataRow() = lineasPer2.Select("Terminal = " & tics(llin), "Departamento")

                For lin = 0 To row2.Length - 1
                    linea2 = row2(lin)

                    If linea2.Departamento <> pubcol Then
                        ' bgo is cleared on each pass and Exit For leaves it True at the first
                        ' match. pubcol is updated only when a department is appended, so repeated
                        ' rows of an already known department are searched again.
                        For j = 0 To pubcounta
                            bgo = False
                            If departamentos(j) = linea2.Departamento Then
                                bgo = True
                                Exit For
                            End If
                        Next
                        If Not bgo Then
                            pubcol = linea2.Departamento
                            pubcounta += 1
                            If pubcounta = 0 Then
                                departamentos = New Decimal(0) {}
                                nombresDepar = New String(0) {}
                            Else
                                ReDim Preserve departamentos(pubcounta)
                                ReDim Preserve nombresDepar(pubcounta)
                            End If
                            departamentos(pubcounta) = pubcol
                            nombresDepar(pubcounta) = DepartmentLookup.ObtenerDescripcion(pubcol, True)
                        End If
                    End If
                Next

                For j = 0 To pubcounta
                    ' For each department, sums Total_Real_Linea and Unidades of this terminal's
                    ' lines in both periods. criT1 and criN1 hold the current period, and criT2
                    ' and coa the previous year.
                    Dim query2 As DataRow() = lineasPer1.Select("Departamento = " & departamentos(j) & " AND Terminal = " & tics(llin))

                    For lin = 0 To query2.Length - 1
                        linea1 = query2(lin)
                        criT1 += linea1.Total_Real_Linea
                        criN1 += linea1.Unidades
                    Next

                    Dim que2 As DataRow() = lineasPer2.Select("Departamento = " & departamentos(j) & " AND Terminal = " & tics(llin))

                    For lin = 0 To que2.Length - 1
                        linea2 = que2(lin)
                        criT2 += linea2.Total_Real_Linea
                        ' CInt rounds each line's units to a whole number before adding, using
                        ' banker's rounding, so 1.5 gives 2 and 2.5 gives 2. The current-period
                        ' units in criN1 keep their decimals.
                        coa += CInt(linea2.Unidades)
                    Next
                    ' In list mode perio0 is the local code of the terminal, with the local name,
                    ' terminal number and terminal name beside it. In range mode perio0 is the
                    ' terminal itself and there is no second level.
                    If OpcionListar = "L" Then
                        perio0 = TerminalMaintenanceValidator.ObtenerCodigoLocal(tics(llin))
                        perio1 = LocalNameResolver.ObtenerDescripcionLocal(perio0)
                        perio2 = tics(llin)
                        perio3 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(perio2)
                    Else
                        perio0 = tics(llin)
                        perio1 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(perio0)
                        perio2 = 0
                        perio3 = ""
                    End If

                    ' Rows are keyed by department and perio0. In list mode, terminals of the same
                    ' local therefore merge into one row per department, and that row keeps the
                    ' terminal number and name of the first terminal that created it.
                    que = tablaDepar.Select("Codigo = " & departamentos(j) & " AND NumericoInt2 = " & perio0)

                    If que.GetUpperBound(0) >= 0 Then
                        que(0).Numerico1 += criT1
                        que(0).Numerico2 += criT2
                        que(0).Numerico3 += criN1
                        que(0).NumericoInt1 += coa
                    Else
                        ' A new row stores the current-period amount in Numerico1, the
                        ' previous-year amount in Numerico2, current units in Numerico3 and
                        ' previous-year units in NumericoInt1, matching the update branch above.
                        tablaDepar.AddFpRow(departamentos(j), zSQL.FechaMinima(), criT1, criT2, criN1, coa, perio0, perio2, nombresDepar(j), perio1, perio3, 0)
                    End If

                    ' Cleared after each department, otherwise the next department's row would
                    ' also include this one's sums.
                    criT1 = 0
                    criT2 = 0
                    criN1 = 0
                    coa = 0
                Next

                If OpcionListar = "T" Then
                    ' The hourly headers are read for this single terminal and the current period,
                    ' with no department range, so the hourly counts cover whole tickets.
                    filtro = "(Tipo = 1 OR Tipo = 6) AND Terminal = " & tics(llin) & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                End If

                If OpcionListar = "L" Then
                    filtro = "(Tipo = 1 OR Tipo = 6) AND Terminal = " & tics(llin) & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                End If
                ' Headers come back ordered by closing time. Each ticket adds to both the running
                ' bar/table totals and its hour slot.
                adaptador.FillMasivo(cabPer1, "*", "Documentos_Cabecera", filtro, "Hora_Cierre", False, True, "")
                For Each cab1 As DsDocumentos.Documentos_CabeceraRow In cabPer1
                    ' Only the hour is used: a ticket closed at 14:37 has hora 14 and falls in
                    ' slot "14-15". The minutes read into horin play no part.
                    hora = cab1.Hora_Cierre.Hour
                    Dim horin As Integer = cab1.Hora_Cierre.Minute
                    If hora = 0 Then franja = "0-1"
                    If hora = 1 Then franja = "1-2"
                    If hora = 2 Then franja = "2-3"
                    If hora = 3 Then franja = "3-4"
                    If hora = 4 Then franja = "4-5"
                    If hora = 5 Then franja = "5-6"
                    If hora = 6 Then franja = "6-7"
                    If hora = 7 Then franja = "7-8"
                    If hora = 8 Then franja = "8-9"
                    If hora = 9 Then franja = "9-10"
                    If hora = 10 Then franja = "10-11"
                    If hora = 11 Then franja = "11-12"
                    If hora = 12 Then franja = "12-13"
                    If hora = 13 Then franja = "13-14"
                    If hora = 14 Then franja = "14-15"
                    If hora = 15 Then franja = "15-16"
                    If hora = 16 Then franja = "16-17"
                    If hora = 17 Then franja = "17-18"
                    If hora = 18 Then franja = "18-19"
                    If hora = 19 Then franja = "19-20"
                    If hora = 20 Then franja = "20-21"
                    If hora = 21 Then franja = "21-22"
                    If hora = 22 Then franja = "22-23"
                    If hora = 23 Then franja = "23-24"
                    ' Tipo 1 tickets count as bar and Tipo 6 as table, matching the two types the
                    ' filter admits.
                    If cab1.Tipo = 1 Then
                        totBarra += cab1.Total_Documento
                        numBarra += 1
                    End If
                    If cab1.Tipo = 6 Then
                        totMesa += cab1.Total_Documento
                        numMesa += 1
                    End If

                    If OpcionListar = "L" Then
                        perio0 = TerminalMaintenanceValidator.ObtenerCodigoLocal(tics(llin))
                        perio1 = LocalNameResolver.ObtenerDescripcionLocal(perio0)
                        perio2 = tics(llin)
                        perio3 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(perio2)
                    Else
                        perio0 = tics(llin)
                        perio1 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(perio0)
                        perio2 = 0
                        perio3 = ""
                    End If

                    If OpcionListar = "L" Then
                        ' An hour slot is identified by its label plus the terminal. In list mode
                        ' the terminal is held in Codigo (perio2), and in range mode in
                        ' NumericoInt3 (perio0).
                        paradep = tablaHoras.Select("Cadena1 = '" & franja & "' AND Codigo = " & perio2)
                    Else
                        paradep = tablaHoras.Select("Cadena1 = '" & franja & "' AND NumericoInt3 = " & perio0)
                    End If

                    If paradep.GetUpperBound(0) >= 0 Then
                        ' An existing slot gets one more current-period ticket in NumericoInt1 and
                        ' this ticket's total added to Numerico1.
                        numTic = paradep(0).NumericoInt1 + 1
                        impTic = paradep(0).Numerico1 + cab1.Total_Documento
                        paradep(0).Numerico1 = impTic
                        paradep(0).NumericoInt1 = numTic
                    Else
                        counter += 1
                        ' A new slot starts with this ticket's total and a count of one for the
                        ' current period, and zero amount and count for the previous year.
                        tablaHoras.AddDeparPlusRow(perio2, zSQL.FechaMinima(), cab1.Total_Documento, hora, 0, 1, 0, perio0, franja, perio3, perio1, 0)
                    End If

                Next


                If OpcionListar = "T" Then
                    ' Previous-year headers for the same terminal, using the yyyyMMdd literals for
                    ' the shifted dates.
                    filtro = "(Tipo = 1 OR Tipo = 6) AND Terminal = " & tics(llin) & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & fechaDesdeB & " AND Fecha <= " & fechaHastaB
                End If
                If OpcionListar = "L" Then
                    filtro = "(Tipo = 1 OR Tipo = 6) AND Terminal = " & tics(llin) & " AND Fecha >= " & fechaDesdeB & " AND Fecha <= " & fechaHastaB
                End If
                adaptador.FillMasivo(cabPer2, "*", "Documentos_Cabecera", filtro, "Hora_Cierre", False, True, "")
                ' numTic and impTic are only scratch values for the update below. Resetting them
                ' has no effect on the stored rows.
                numTic = 0
                impTic = 0
                For Each cab2 As DsDocumentos.Documentos_CabeceraRow In cabPer2
                    hora = cab2.Hora_Cierre.Hour
                    Dim horin As Integer = cab2.Hora_Cierre.Minute
                    If hora = 0 Then franja = "0-1"
                    If hora = 1 Then franja = "1-2"
                    If hora = 2 Then franja = "2-3"
                    If hora = 3 Then franja = "3-4"
                    If hora = 4 Then franja = "4-5"
                    If hora = 5 Then franja = "5-6"
                    If hora = 6 Then franja = "6-7"
                    If hora = 7 Then franja = "7-8"
                    If hora = 8 Then franja = "8-9"
                    If hora = 9 Then franja = "9-10"
                    If hora = 10 Then franja = "10-11"
                    If hora = 11 Then franja = "11-12"
                    If hora = 12 Then franja = "12-13"
                    If hora = 13 Then franja = "13-14"
                    If hora = 14 Then franja = "14-15"
                    If hora = 15 Then franja = "15-16"
                    If hora = 16 Then franja = "16-17"
                    If hora = 17 Then franja = "17-18"
                    If hora = 18 Then franja = "18-19"
                    If hora = 19 Then franja = "19-20"
                    If hora = 20 Then franja = "20-21"
                    If hora = 21 Then franja = "21-22"
                    If hora = 22 Then franja = "22-23"
                    If hora = 23 Then franja = "23-24"
                    If cab2.Tipo = 1 Then
                        totBarra2 += cab2.Total_Documento
                        numBarra2 += 1
                    End If
                    If cab2.Tipo = 6 Then
                        totMesa2 += cab2.Total_Documento
                        numMesa2 += 1
                    End If

                    If OpcionListar = "L" Then
                        perio0 = TerminalMaintenanceValidator.ObtenerCodigoLocal(tics(llin))
                        perio1 = LocalNameResolver.ObtenerDescripcionLocal(perio0)
                        perio2 = tics(llin)
                        perio3 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(perio2)
                    Else
                        perio0 = tics(llin)
                        perio1 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(perio0)
                    End If

                    If OpcionListar = "L" Then
                        paradep = tablaHoras.Select("Cadena1 = '" & franja & "' AND Codigo = " & perio2)
                    Else
                        paradep = tablaHoras.Select("Cadena1 = '" & franja & "' AND NumericoInt3 = " & perio0)
                    End If

                    ' Previous-year tickets use their own columns in the same slot row: the count
                    ' in NumericoInt2 and the amount in Numerico3. Current and previous figures
                    ' for an hour therefore end up side by side.
                    If paradep.GetUpperBound(0) >= 0 Then
                        numTic = paradep(0).NumericoInt2 + 1
                        impTic = paradep(0).Numerico3 + cab2.Total_Documento
                        paradep(0).Numerico3 = impTic
                        paradep(0).NumericoInt2 = numTic

                    Else
                        counter += 1
                        ' A slot first seen in the previous year is created with zero
                        ' current-period amount and count, and this ticket's total with a count of
                        ' one for the previous year.
                        tablaHoras.AddDeparPlusRow(perio2, zSQL.FechaMinima(), 0, hora, cab2.Total_Documento, 0, 1, perio0, franja, perio3, perio1, 0)
                    End If

                Next
            Next

            ' The ticket totals and counts cover every listed terminal, because they were never
            ' reset per terminal. They go to the report as parameters, not as table rows.
            AsignarParametro("TotalTicBarra", totBarra, True)
            AsignarParametro("TotalTicMesa", totMesa, True)
            AsignarParametro("NumTicBarra", numBarra, True)
            AsignarParametro("NumTicMesa", numMesa, True)
            ' The shifted period bounds are passed so the report can label the comparison period.
            AsignarParametro("FecP2Ini", desdefa, True)
            AsignarParametro("FecP2Fin", hastafa, True)
            AsignarParametro("Titulo", CType(Me, zClsListado).TituloListado, True)
            AsignarParametro("TotalTicBarra2", totBarra2, True)
            AsignarParametro("TotalTicMesa2", totMesa2, True)
            AsignarParametro("NumTicBarra2", numBarra2, True)
            AsignarParametro("NumTicMesa2", numMesa2, True)
            ' The listing option is passed so the report can tell range mode from list mode, whose
            ' key columns differ.
            AsignarParametro("Tipo", OpcionListar, True)
            ' The department table is bound to the main listing and the hourly table to the
            ' "xHoras" sublist. Both must be fully filled by this point.
            EnlazarListado(tablaDepar)
            EnlazarSublistado("xHoras", tablaHoras)
        End Sub
    End Class


End Class
