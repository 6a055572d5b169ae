' Builds the menu sales report: units served per menu PLU, filtered by terminal, date range and
' optionally shift, plus one grand total of line units. GenerarDatos first builds a WHERE clause
' over Documentos_Menus from the report parameters, gets grouped sums through Ta.FillMasivo, and
' folds them into one DeparPlus row per PLU. A second scalar query over Documentos_Lineas applies
' the same terminal, date, shift and salon rules to get the total, which is stored in an Fp row.
' Both tables are kept in fields and bound to the main listing and to the "TOTAL" sublisting,
' together with a text describing the active salon filter.
Imports CapaDatos
Imports CapaUtil
Imports Newtonsoft.Json
Imports System.Xml.XPath
Imports Traducs

''' <summary>
''' Informe que emite la cantidad total de menús que se han servido por menú o detallado por terminal y turno
''' </summary>
Partial Public Class SalesReports3

    Public Class MenuSalesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Main listing rows: one per distinct PLU, filled with the row index, summed units, PLU
        ''' code and description, plus fixed placeholders for the other columns.
        ''' </summary>
        Private MenuReportRows As New DsInformes.DeparPlusDataTable
        ''' <summary>
        ''' Holds the single grand-total row that is bound to the "TOTAL" sublisting.
        ''' </summary>
        Private TotalReportRows As New DsInformes.FpDataTable

        Protected Overrides Sub GenerarDatos()

            Dim menusTable As New DsInformes.DtMenusDataTable, menuRow As DsInformes.DtMenusRow
            Dim pluCodes() As Decimal, descriptions() As String
            ' ConFiltro controls two things in each query: whether the salon or delivery condition
            ' is appended, and whether FROM joins Documentos_Cabecera. These must stay in step,
            ' because those conditions name header columns.
            Dim withFilter As Boolean = ParametroSQL("ConFiltro")
            Dim whereClause As String = ""

            ' OpcionListar 'T' filters by a plain terminal number range. Turno 'T' adds no shift
            ' condition, and any other value adds Turno = value. Every branch excludes Tipo 4 and
            ' bounds Fecha inclusively at both ends.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    whereClause = "Documentos_Menus.Tipo <> 4 AND Documentos_Menus.Terminal >= " + ParametroSQL("TerminalInicial") + " AND Documentos_Menus.Terminal <= " + ParametroSQL("TerminalFinal") + " AND Documentos_Menus.Fecha >= " + ParametroSQL("FechaInicial") + " AND Documentos_Menus.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    whereClause = "Documentos_Menus.Tipo <> 4 AND Documentos_Menus.Terminal >= " + ParametroSQL("TerminalInicial") + " AND Documentos_Menus.Terminal <= " + ParametroSQL("TerminalFinal") + " AND Documentos_Menus.Fecha >= " + ParametroSQL("FechaInicial") + " AND Documentos_Menus.Fecha <= " + ParametroSQL("FechaFinal") + " AND Documentos_Menus.Turno = " + ParametroSQL("Turno")
                End If
            End If

            ' 'L' takes the terminal condition from TerminalMaintenanceValidator, passing the
            ' column prefix so the condition names Documentos_Menus columns.
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim terminalFilter As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Menus.")

                ' A bare "()" would be invalid SQL, so it is replaced with Terminal = 0. The
                ' surrounding spaces matter because this text is concatenated directly between
                ' "AND" and "AND" with no spaces of its own.
                If terminalFilter.Trim = "()" Then terminalFilter = " (Documentos_Menus.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    whereClause = "Documentos_Menus.Tipo <> 4 AND" + terminalFilter + "AND Documentos_Menus.Fecha >= " + ParametroSQL("FechaInicial") + " AND Documentos_Menus.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    whereClause = "Documentos_Menus.Tipo <> 4 AND" + terminalFilter + "AND Documentos_Menus.Fecha >= " + ParametroSQL("FechaInicial") + " AND Documentos_Menus.Fecha <= " + ParametroSQL("FechaFinal") + " AND Documentos_Menus.Turno = " + ParametroSQL("Turno")
                End If
            End If

            ' 'G' works like 'L' but builds the terminal condition from terminal groups through
            ' GroupFilterBuilder.
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim terminalFilter As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Menus.")

                If terminalFilter.Trim = "()" Then terminalFilter = " (Documentos_Menus.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    whereClause = "Documentos_Menus.Tipo <> 4 AND" + terminalFilter + "AND Documentos_Menus.Fecha >= " + ParametroSQL("FechaInicial") + " AND Documentos_Menus.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    whereClause = "Documentos_Menus.Tipo <> 4 AND" + terminalFilter + "AND Documentos_Menus.Fecha >= " + ParametroSQL("FechaInicial") + " AND Documentos_Menus.Fecha <= " + ParametroSQL("FechaFinal") + " AND Documentos_Menus.Turno = " + ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 keeps salon 0 without home delivery, 2 keeps a salon range without
            ' home delivery, and 3 keeps salon 0 with home delivery. Any other value adds no
            ' condition.
            If withFilter Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    whereClause = whereClause & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    whereClause = whereClause + " AND (Documentos_Cabecera.Salon >= " + ParametroSQL("FiltroSalonInicial") + " AND Documentos_Cabecera.Salon <=" + ParametroSQL("FiltroSalonFinal") + ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    whereClause = whereClause + " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            ' Grouping is by PLU and description together, so a PLU stored under two descriptions
            ' comes back as two rows. The loops below merge such rows into one.
            Dim selectClause As String = "Documentos_Menus.PLU, Documentos_Menus.Descripcion, SUM(Documentos_Menus.Unidades) AS Unidades"

            Dim fromClause As String
            If withFilter Then
                ' Menu rows join lines on Serie, Numero and Linea_Documentos = Linea, and lines
                ' join headers on Serie and Numero. This join is what brings Salon and
                ' Servicio_Domicilio into scope for the filter conditions.
                fromClause = "dbo.Documentos_Menus INNER JOIN dbo.Documentos_Lineas ON " & vbCrLf &
                    "                                                    dbo.Documentos_Menus.Serie = dbo.Documentos_Lineas.Serie AND " & vbCrLf &
                    "                                                    dbo.Documentos_Menus.Numero = dbo.Documentos_Lineas.Numero AND " & vbCrLf &
                    "                                                    dbo.Documentos_Menus.Linea_Documentos = dbo.Documentos_Lineas.Linea " & vbCrLf &
                    "                                                INNER JOIN dbo.Documentos_Cabecera ON " & vbCrLf &
                    "                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND " & vbCrLf &
                    "                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero"
            Else
                fromClause = "Documentos_Menus"
            End If


            Dim groupByFields As String = "Documentos_Menus.PLU, Documentos_Menus.Descripcion"

            ' The query is passed in parts without SELECT, FROM or WHERE keywords. The scalar
            ' query further down is instead sent as complete SQL text.
            Ta.FillMasivo(menusTable, selectClause, fromClause, whereClause, "PLU", False, True, groupByFields)

            ' Both start at -1 as sentinels. A new PLU is detected only by comparing each row with
            ' the previous one, so rows of the same PLU must arrive adjacent, or that PLU takes
            ' two slots.
            Dim lastIndex As Integer = -1
            Dim currentPlu As Decimal = -1

            For Each menuRow In menusTable
                If menuRow.PLU <> currentPlu Then
                    currentPlu = menuRow.PLU
                    lastIndex = lastIndex + 1

                    ' The first slot allocates both arrays, and each later slot grows them by one
                    ' while keeping their contents. If the table is empty, lastIndex stays -1, the
                    ' arrays are never allocated and the next loop does not run.
                    If lastIndex = 0 Then
                        ReDim pluCodes(0)
                        ReDim descriptions(0)
                    Else
                        ReDim Preserve pluCodes(lastIndex)
                        ReDim Preserve descriptions(lastIndex)
                    End If
                    pluCodes(lastIndex) = currentPlu
                    ' When a PLU has several descriptions, the description of its first row is the
                    ' one kept.
                    descriptions(lastIndex) = menuRow.Descripcion
                End If
            Next

            Dim units As Decimal

            ' Example: rows (10, "Menu A", 3), (10, "Menu A.", 2) and (12, "Menu B", 5) give index
            ' 0 as PLU 10 with 5 units and description "Menu A", and index 1 as PLU 12 with 5
            ' units.
            For index As Integer = 0 To lastIndex
                For Each menuRow In menusTable.Select("PLU = " & pluCodes(index))
                    units = units + menuRow.Unidades
                Next
                MenuReportRows.AddDeparPlusRow(index, zSQL.FechaMinima, units, 0, pluCodes(index), 0, 0, 0, descriptions(index), "", "", 0)
                ' units is declared outside the loop, so it must be reset here or each PLU would
                ' carry over the previous PLU's units.
                units = 0
            Next

            Dim adapter As New zTableAdapter
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    ' The total counts only Documentos_Lineas rows with Tipo_Desglose = 1. Each
                    ' clause here includes its own keyword because the pieces are joined into one
                    ' statement for EjecutarEscalar.
                    selectClause = "SELECT SUM(dbo.Documentos_Lineas.Unidades) "
                    whereClause = "WHERE dbo.Documentos_Lineas.Tipo <> 4 AND dbo.Documentos_Lineas.Terminal >= " + ParametroSQL("TerminalInicial") + " AND dbo.Documentos_Lineas.Terminal <= " + ParametroSQL("TerminalFinal") + " AND dbo.Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND dbo.Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND dbo.Documentos_Lineas.Tipo_Desglose = 1"
                Else
                    selectClause = "SELECT SUM(dbo.Documentos_Lineas.Unidades) "
                    whereClause = "WHERE dbo.Documentos_Lineas.Tipo <> 4 AND dbo.Documentos_Lineas.Terminal >= " + ParametroSQL("TerminalInicial") + " AND dbo.Documentos_Lineas.Terminal <= " + ParametroSQL("TerminalFinal") + " AND dbo.Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND dbo.Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND dbo.Documentos_Lineas.Turno = " + ParametroSQL("Turno") + " AND dbo.Documentos_Lineas.Tipo_Desglose = 1"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The same helper is called again with the Documentos_Lineas prefix so the
                ' condition names the lines table.
                Dim terminalFilter As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

                If terminalFilter.Trim = "()" Then terminalFilter = " (Documentos_Lineas.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    selectClause = "SELECT SUM(dbo.Documentos_Lineas.Unidades) "
                    whereClause = "WHERE dbo.Documentos_Lineas.Tipo <> 4 AND" + terminalFilter + "AND dbo.Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND dbo.Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND dbo.Documentos_Lineas.Tipo_Desglose = 1"
                Else
                    selectClause = "SELECT SUM(dbo.Documentos_Lineas.Unidades) "
                    whereClause = "WHERE dbo.Documentos_Lineas.Tipo <> 4 AND" + terminalFilter + "AND dbo.Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND dbo.Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND dbo.Documentos_Lineas.Turno = " + ParametroSQL("Turno") + " AND dbo.Documentos_Lineas.Tipo_Desglose = 1"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim terminalFilter As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

                If terminalFilter.Trim = "()" Then terminalFilter = " (Documentos_Lineas.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    selectClause = "SELECT SUM(dbo.Documentos_Lineas.Unidades) "
                    whereClause = "WHERE dbo.Documentos_Lineas.Tipo <> 4 AND" + terminalFilter + "AND dbo.Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND dbo.Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND dbo.Documentos_Lineas.Tipo_Desglose = 1"
                Else
                    selectClause = "SELECT SUM(dbo.Documentos_Lineas.Unidades) "
                    whereClause = "WHERE dbo.Documentos_Lineas.Tipo <> 4 AND" + terminalFilter + "AND dbo.Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND dbo.Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND dbo.Documentos_Lineas.Turno = " + ParametroSQL("Turno") + " AND dbo.Documentos_Lineas.Tipo_Desglose = 1"
                End If

            End If

            ' These are the same salon and delivery conditions as in the first query. They rely on
            ' the Documentos_Cabecera join that is added below only when filtering.
            If withFilter Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    whereClause = whereClause & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    whereClause = whereClause + " AND (Documentos_Cabecera.Salon >= " + ParametroSQL("FiltroSalonInicial") + " AND Documentos_Cabecera.Salon <=" + ParametroSQL("FiltroSalonFinal") + ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    whereClause = whereClause + " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            If withFilter Then
                ' Both FROM variants end with a space so the WHERE that follows is not glued to
                ' the last table name.
                fromClause = "FROM " & "dbo.Documentos_Lineas" &
                                " INNER JOIN dbo.Documentos_Cabecera ON " & vbCrLf &
                    "                                                        dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND " & vbCrLf &
                    "                                                        dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
            Else
                fromClause = "FROM " & "Documentos_Lineas "
            End If

            Dim query As String

            ' The order is select, then from, then where. selectClause ends with a space so FROM
            ' stays separate.
            query = selectClause + fromClause + whereClause

            Dim result As Object

            result = adapter.EjecutarEscalar(query)

            Dim total As Decimal = 0

            ' SUM over no matching lines returns NULL, which arrives as DBNull, and in that case
            ' the total is left at 0.
            If Not result Is Nothing AndAlso Not result.GetType Is GetType(DBNull) Then
                total = CType(result, Decimal)
            Else
                total = 0
            End If

            ' The single total row has id 1 and the total in its third column. Its label comes
            ' from Traduc(6267).
            TotalReportRows.AddFpRow(1, zSQL.FechaMinima, total, 0, 0, 0, 0, 0, Traduc(6267), "", "", 0)

            Dim filterDescription As String = ""

            ' The text is built from the same TipoSeleccion values as the SQL conditions and stays
            ' empty when ConFiltro is off.
            If withFilter Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    filterDescription = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    filterDescription = "Filtrado por : Salón Inicial " + ParametroSQL("FiltroSalonInicial") + " Salón Final " + ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    filterDescription = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If

            AsignarParametro("DescParam", filterDescription, True)

            ' Both tables are bound only after they are fully populated. The sublisting name
            ' "TOTAL" ties the totals table to the subreport.
            EnlazarListado(MenuReportRows)
            EnlazarSublistado("TOTAL", TotalReportRows)

        End Sub

    End Class

End Class
