' Summarises covers, amounts and counts on this form in four groups: unbilled table comandas,
' invoiced table documents, invoiced bar documents and unbilled bar comandas. For each group,
' CalculateTotals builds a text filter from the terminal, shift and salon option controls and the
' current* fields. It fills a typed table through zTableAdapter, sums each row's Comensales and
' Total_Con_Propina, and writes the results to labels. The grand totals add the four groups, so
' all four queries must run before them.
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos_Gestion

Partial Public Class ResumenSaldosForm

    ''' <summary>
    ''' Terminal, shift and salon values go into the filters only when their option control is at
    ''' index 1; currentDate bounds both document queries.
    ''' </summary>
    Dim currentTerminal As Decimal
    Dim currentShift As Decimal
    Dim currentDate As Date
    Dim currentSalon As Decimal
    ''' <summary>
    ''' Rows whose Codigo values are joined into an OR condition when Salones is at index 0.
    ''' </summary>
    Dim salonesTable As Data.DataTable

    Private Sub CalculateTotals()

        Dim nom As String = ""

        Dim dtaTablaGenerica As New DataTable
        Dim zta As New zTableAdapter

        ' These Decimal accumulators start at zero, and each group sums into its own set so the
        ' totals section can add them afterwards.
        Dim pendCovers, pendAmount, pendTables, invTables, invCovers, invAmount, barInvCovers, barInvAmount, barInvCount, barPendCovers, barPendAmount, barPendCount As Decimal
        Dim totalCovers, totalAmount, totalTables As Decimal
        Dim salonRow As Data.DataRow
        Dim salonFilter, separator As String
        Dim comandasTable As New DsComandas.Comandas_CabeceraDataTable
        Dim comandaRow As DsComandas.Comandas_CabeceraRow
        Dim documentosTable As New DsDocumentos.Documentos_CabeceraDataTable
        Dim documentoRow As DsDocumentos.Documentos_CabeceraRow

        '************************************
        'MESAS COMANDAS NO FACTURADAS
        '************************************
        If TerminalOptions.CheckedIndex = 1 Then
            ' Conditions after the first are joined with AND, and an empty nom means no condition
            ' has been added yet.
            nom = "Terminal = " & currentTerminal
        End If

        If ShiftOptions.CheckedIndex = 1 Then
            If nom.Length = 0 Then
                nom = "Turno = " & currentShift
            Else
                nom = nom & " AND Turno = " & currentShift
            End If
        End If

        ' Index 0 allows any salon in salonesTable, index 1 only currentSalon, and any other index
        ' adds no salon condition. Example: codes 1 and 3 give " (Salon_Barra = 1 OR Salon_Barra =
        ' 3) ", and its leading space separates it from the " AND" it is appended to.
        If Salones.CheckedIndex = 0 Then
            salonFilter = ""
            separator = ""
            For Each salonRow In salonesTable.Select
                ' The separator stays empty for the first code and is " OR " for every later one.
                If salonFilter.Length > 0 Then separator = " OR "
                salonFilter = salonFilter & String.Format("{0}Salon_Barra = {1}", separator, salonRow("Codigo"))
            Next
            salonFilter = String.Format(" ({0}) ", salonFilter)
            If nom.Length = 0 Then
                nom = salonFilter
            Else
                nom = nom & " AND" & salonFilter
            End If
        End If
        If Salones.CheckedIndex = 1 Then
            If nom.Length = 0 Then
                nom = "Salon_Barra = " & currentSalon
            Else
                nom = nom & " AND Salon_Barra = " & currentSalon
            End If
        End If
        ' Numero_Slip = 0 is always appended, so this query selects comandas without a slip number
        ' and has no date condition.
        If nom.Length = 0 Then
            nom = "Numero_Slip = 0"
        Else
            nom = nom & " AND Numero_Slip = 0"
        End If
        zta.Fill(comandasTable, "*", "Comandas_Cabecera", nom, "", False, True, "")
        ' Each comanda row counts as one table and adds its covers and tip-inclusive total.
        For Each comandaRow In comandasTable.Select
            pendCovers = pendCovers + comandaRow.Comensales
            pendAmount = pendAmount + comandaRow.Total_Con_Propina
            pendTables = pendTables + 1
        Next

        ' Covers and counts are shown as plain numbers, while amounts are formatted by
        ' zDecimales.bDecPrecioParaTotal.
        PendingCovers.Text = pendCovers
        PendingAmount.Text = zDecimales.bDecPrecioParaTotal(pendAmount)
        PendingTablesCount.Text = pendTables

        '************************************
        'MESAS DOCUMENTOS FACTURADAS
        '************************************
        nom = ""
        If TerminalOptions.CheckedIndex = 1 Then
            nom = "Terminal = " & currentTerminal
        End If

        If ShiftOptions.CheckedIndex = 1 Then
            If nom.Length = 0 Then
                nom = "Turno = " & currentShift
            Else
                nom = nom & " AND Turno = " & currentShift
            End If
        End If

        ' The same salon logic as above, but document headers are filtered on Salon instead of
        ' Salon_Barra.
        If Salones.CheckedIndex = 0 Then
            salonFilter = ""
            separator = ""
            For Each salonRow In salonesTable.Select
                If salonFilter.Length > 0 Then separator = " OR "
                salonFilter = salonFilter & String.Format("{0}Salon = {1}", separator, salonRow("Codigo"))
            Next
            salonFilter = String.Format(" ({0}) ", salonFilter)

            If nom.Length = 0 Then
                nom = salonFilter
            Else
                nom = nom & " AND" & salonFilter
            End If
        End If

        If Salones.CheckedIndex = 1 Then
            If nom.Length = 0 Then
                nom = "Salon = " & currentSalon
            Else
                nom = nom & " AND Salon = " & currentSalon
            End If
        End If


        If nom.Length > 0 Then
            ' Passing currentDate as both bounds limits the documents to that single day.
            nom = nom & " AND " & CapaUtil.zSQL.FechaEntre("Fecha", currentDate, currentDate)
        Else
            nom = CapaUtil.zSQL.FechaEntre("Fecha", currentDate, currentDate)
        End If
        ' Documents of Tipo 4 or 5 are left out of the invoiced table count.
        nom = nom & " AND Tipo <> 4 AND Tipo <> 5"
        zta.Fill(documentosTable, "*", "Documentos_Cabecera", nom, "", False, True, "")
        For Each documentoRow In documentosTable.Select
            invTables = invTables + 1
            invCovers = invCovers + documentoRow.Comensales
            invAmount = invAmount + documentoRow.Total_Con_Propina
        Next

        InvoicedCovers.Text = invCovers
        InvoicedAmount.Text = zDecimales.bDecPrecioParaTotal(invAmount)
        InvoicedTablesCount.Text = invTables

        '************************************
        'COMANDAS BARRA FACTURADAS
        '************************************
        nom = ""
        If TerminalOptions.CheckedIndex = 1 Then
            nom = "Terminal = " & currentTerminal
        End If

        If ShiftOptions.CheckedIndex = 1 Then
            If nom.Length = 0 Then
                nom = "Turno = " & currentShift
            Else
                nom = nom & " AND Turno = " & currentShift
            End If
        End If


        ' Bar documents are those with Salon = 0, so the Salones choice has no effect here. This
        ' condition also makes nom non-empty, so the date below is always joined with AND.
        If nom.Length = 0 Then
            nom = "Salon = 0"
        Else
            nom = nom & " AND Salon = 0"
        End If

        If nom.Length > 0 Then
            nom = nom & " AND " & CapaUtil.zSQL.FechaEntre("Fecha", currentDate, currentDate)
        Else
            nom = CapaUtil.zSQL.FechaEntre("Fecha", currentDate, currentDate)
        End If
        ' Pendiente is compared as the text 'False' and Origen_Comanda must be 0.
        nom = nom & " AND Pendiente = 'False' and Origen_Comanda = " & (0).ToString()
        zta.Fill(documentosTable, "*", "Documentos_Cabecera", nom, "", False, True, "")
        For Each documentoRow In documentosTable.Select
            barInvCovers = barInvCovers + documentoRow.Comensales
            barInvAmount = barInvAmount + documentoRow.Total_Con_Propina
            barInvCount = barInvCount + 1
        Next
        BarInvoicedCovers.Text = barInvCovers
        BarInvoicedAmount.Text = zDecimales.bDecPrecioParaTotal(barInvAmount)
        BarInvoicedCount.Text = barInvCount


        '************************************
        'COMANDAS BARRA PENDIENTES DE FACTURAR
        '************************************

        nom = ""
        If TerminalOptions.CheckedIndex = 1 Then
            nom = "Terminal = " & currentTerminal
        End If

        If ShiftOptions.CheckedIndex = 1 Then
            If nom.Length = 0 Then
                nom = "Turno = " & currentShift
            Else
                nom = nom & " AND Turno = " & currentShift
            End If
        End If

        ' Unbilled bar comandas are those with Salon_Barra = 0 and Numero_Slip = 0. As in the
        ' first query, neither the date nor the salon selection applies.
        If nom.Length = 0 Then
            nom = "Salon_Barra = 0"
        Else
            nom = nom & " AND Salon_Barra = 0"
        End If

        If nom.Length = 0 Then
            nom = "Numero_Slip = 0"
        Else
            nom = nom & " AND Numero_Slip = 0"
        End If
        zta.Fill(comandasTable, "*", "Comandas_Cabecera", nom, "", False, True, "")
        For Each comandaRow In comandasTable.Select
            barPendCovers = barPendCovers + comandaRow.Comensales
            barPendAmount = barPendAmount + comandaRow.Total_Con_Propina
            barPendCount = barPendCount + 1
        Next

        BarPendingCovers.Text = barPendCovers
        BarPendingAmount.Text = zDecimales.bDecPrecioParaTotal(barPendAmount)
        BarPendingCount.Text = barPendCount


        '************************************
        'TOTALES
        '************************************
        totalCovers = pendCovers + invCovers + barInvCovers + barPendCovers
        totalAmount = pendAmount + invAmount + barInvAmount + barPendAmount
        ' Table and bar counts add into one figure, e.g. 2 pending + 4 invoiced + 1 bar invoiced +
        ' 0 bar pending gives 7. Covers and amounts add the same way, and only the amount is
        ' formatted for display.
        totalTables = pendTables + invTables + barInvCount + barPendCount


        TotalCoversLabel.Text = totalCovers
        TotalAmountLabel.Text = zDecimales.bDecPrecioParaTotal(totalAmount)
        TotalTablesLabel.Text = totalTables


    End Sub

End Class
