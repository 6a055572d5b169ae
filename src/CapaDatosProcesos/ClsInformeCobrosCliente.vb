' Builds a six-row summary of counts, diners and amounts for a range of terminals, dates and
' shifts, and binds it to the report. GenerarDatos first builds one base WHERE text from the
' OpcionListar and Turno parameters. It then adds a different extra condition to that text five
' times, querying Documentos_Cabecera or Comandas_Cabecera through Ta.Fill. Each pass resets the
' three section counters, sums the rows returned, writes one Fp row numbered 1 to 5 and adds its
' figures to the grand totals. The grand totals become row 6 before EnlazarListado binds the
' table.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports3

''' <summary>
''' Only GenerarDatos is overridden here; the rest of the listing's behaviour comes from
''' ParameterListing.
''' </summary>
Public Class SalesSummaryReport
    Inherits ParameterListing

    Protected Overrides Sub GenerarDatos()

        Dim cadSQL As String = ""
        ' Grand totals build up across all five sections; Decimal locals start at 0, so they need
        ' no explicit setup.
        Dim TotalComensales As Decimal
        Dim TotalImporte As Decimal
        Dim TotalMesas As Decimal

        ' Per-section counters, set back to zero before each section is summed.
        Dim Comensales As Decimal
        Dim Importe As Decimal
        Dim Mesas As Decimal

        Dim dtDocumentos_Cabecera As New DsDocumentos.Documentos_CabeceraDataTable
        Dim drDocumentos_Cabecera As DsDocumentos.Documentos_CabeceraRow

        Dim dtInformes As New DsInformes.FpDataTable

        Dim dtComandas_Cabecera As New DsComandas.Comandas_CabeceraDataTable
        Dim drComandas_Cabecera As DsComandas.Comandas_CabeceraRow

        ' ParametroSQL returns values already quoted for SQL, so the option and shift are compared
        ' against "'T'" with the quotes included; 'T' selects a plain numeric range of terminals.
        If ParametroSQL("OpcionListar") = "'T'" Then

            ' A Turno of 'T' adds no shift condition, so every shift in the date range counts; any
            ' other value adds "Turno = value".
            If ParametroSQL("Turno") = "'T'" Then
                cadSQL = "Tipo <> 3 AND Tipo <> 4" & " AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                cadSQL = "Tipo <> 3 AND Tipo <> 4" & " AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

        End If

        ' 'L' replaces the numeric range with the terminal condition that FiltroLocalesTerminales
        ' builds for the given range.
        If ParametroSQL("OpcionListar") = "'L'" Then

            Dim strComparadorTerminal As String = ""
            strComparadorTerminal = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
            ' An empty result comes back as "()"; putting "(Terminal = 0)" in its place keeps a
            ' real condition after the "AND".
            If (strComparadorTerminal.Trim = "()") Then strComparadorTerminal = " (Terminal = 0) "
            If ParametroSQL("Turno") = "'T'" Then
                cadSQL = "Tipo <> 3 AND Tipo <> 4" & " AND" & strComparadorTerminal & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                cadSQL = "Tipo <> 3 AND Tipo <> 4" & " AND" & strComparadorTerminal & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

        End If

        ' 'G' works the same way, but uses the group-based terminal condition from
        ' ObtenerFiltroGrupoTerminales.
        If ParametroSQL("OpcionListar") = "'G'" Then

            Dim strComparadorTerminal As String = ""
            strComparadorTerminal = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
            If (strComparadorTerminal.Trim = "()") Then strComparadorTerminal = " (Terminal = 0) "
            If ParametroSQL("Turno") = "'T'" Then
                cadSQL = "Tipo <> 3 AND Tipo <> 4" & " AND" & strComparadorTerminal & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                cadSQL = "Tipo <> 3 AND Tipo <> 4" & " AND" & strComparadorTerminal & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

        End If

        '----------------
        'Mesas cobradas
        '----------------

        Dim stCadenaAux = cadSQL & " AND Pendiente = 'False' AND Salon > 0"
        ' First section: documents that are not pending and have a Salon above zero.
        Ta.Fill(dtDocumentos_Cabecera, "*", "Documentos_Cabecera", stCadenaAux, "", False, True, "")
        Comensales = 0
        Importe = 0
        Mesas = 0

        ' Example: two documents with 4 and 2 diners, totalling 30.50 and 12.00, give Comensales
        ' 6, Importe 42.50 and Mesas 2.
        For Each drDocumentos_Cabecera In dtDocumentos_Cabecera.Select()
            Comensales = Comensales + drDocumentos_Cabecera.Comensales
            Importe = Importe + drDocumentos_Cabecera.Total_Con_Propina
            Mesas = Mesas + 1
        Next

        ' CInt turns the Decimal sums into Integers for the row; every section puts its amount,
        ' diners and count in the same argument positions, with its section number first and its
        ' label as text.
        dtInformes.AddFpRow(1, zSQL.FechaMinima, Importe, 0, 0, CInt(Comensales), CInt(Mesas), 0, "MESAS COBRADAS", "", "", 0)

        TotalComensales = TotalComensales + Comensales
        TotalImporte = TotalImporte + Importe
        TotalMesas = TotalMesas + Mesas

        '-----------------------------
        'Mesas cobradas con facutra
        '-----------------------------

        Comensales = 0
        Importe = 0
        Mesas = 0

        ' Order headers with a slip number and a Salon_Barra above zero; this section and the next
        ' both read Comandas_Cabecera and differ only in the Numero_Slip test.
        stCadenaAux = cadSQL & " AND Numero_Slip > 0 AND Salon_Barra > 0"
        Ta.Fill(dtComandas_Cabecera, "*", "Comandas_Cabecera", stCadenaAux, "", False, True, "")

        For Each drComandas_Cabecera In dtComandas_Cabecera.Select()
            Comensales = Comensales + drComandas_Cabecera.Comensales
            Importe = Importe + drComandas_Cabecera.Total_Con_Propina
            Mesas = Mesas + 1
        Next

        dtInformes.AddFpRow(2, zSQL.FechaMinima, Importe, 0, 0, CInt(Comensales), CInt(Mesas), 0, "MESAS CON FACTURA ENTREGADA", "", "", 0)

        TotalComensales = TotalComensales + Comensales
        TotalImporte = TotalImporte + Importe
        TotalMesas = TotalMesas + Mesas

        '-----------------------------------------
        'Mesas cobradas pendiente de tiquet
        '-----------------------------------------

        Comensales = 0
        Importe = 0
        Mesas = 0

        ' Same query as the previous section, but with Numero_Slip = 0.
        stCadenaAux = cadSQL & " AND Numero_Slip = 0 AND Salon_Barra > 0"
        Ta.Fill(dtComandas_Cabecera, "*", "Comandas_Cabecera", stCadenaAux, "", False, True, "")

        For Each drComandas_Cabecera In dtComandas_Cabecera.Select()
            Comensales = Comensales + drComandas_Cabecera.Comensales
            Importe = Importe + drComandas_Cabecera.Total_Con_Propina
            Mesas = Mesas + 1
        Next

        dtInformes.AddFpRow(3, zSQL.FechaMinima, Importe, 0, 0, CInt(Comensales), CInt(Mesas), 0, "MESAS PENDIENTES DE FACTURAR", "", "", 0)

        TotalComensales = TotalComensales + Comensales
        TotalImporte = TotalImporte + Importe
        TotalMesas = TotalMesas + Mesas

        '-----------------
        'Barra cobrada
        '-----------------

        stCadenaAux = cadSQL & " AND Pendiente = 'False' AND Salon = 0"
        ' Same document conditions as the first section but with Salon = 0, so sections 1 and 4
        ' split the non-pending documents by Salon.
        Ta.Fill(dtDocumentos_Cabecera, "*", "Documentos_Cabecera", stCadenaAux, "", False, True, "")
        Comensales = 0
        Importe = 0
        Mesas = 0

        For Each drDocumentos_Cabecera In dtDocumentos_Cabecera.Select()
            Comensales = Comensales + drDocumentos_Cabecera.Comensales
            Importe = Importe + drDocumentos_Cabecera.Total_Con_Propina
            Mesas = Mesas + 1
        Next

        dtInformes.AddFpRow(4, zSQL.FechaMinima, Importe, 0, 0, CInt(Comensales), CInt(Mesas), 0, "COMANDAS DE BARRA COBRADAS", "", "", 0)

        TotalComensales = TotalComensales + Comensales
        TotalImporte = TotalImporte + Importe
        TotalMesas = TotalMesas + Mesas

        '--------------------------------
        'Mesas barra pendiente de tiquet
        '--------------------------------

        stCadenaAux = cadSQL & " AND Salon_Barra = 0 AND Numero_Slip = 0"
        ' Order headers with Salon_Barra = 0 and no slip number.
        Ta.Fill(dtComandas_Cabecera, "*", "Comandas_Cabecera", stCadenaAux, "", False, True, "")
        Comensales = 0
        Importe = 0
        Mesas = 0

        For Each drComandas_Cabecera In dtComandas_Cabecera.Select()
            Comensales = Comensales + drComandas_Cabecera.Comensales
            Importe = Importe + drComandas_Cabecera.Total_Con_Propina
            Mesas = Mesas + 1
        Next

        dtInformes.AddFpRow(5, zSQL.FechaMinima, Importe, 0, 0, CInt(Comensales), CInt(Mesas), 0, "COMANDAS BARRA PENDIENTES DE FACTURAR", "", "", 0)

        TotalComensales = TotalComensales + Comensales
        TotalImporte = TotalImporte + Importe
        TotalMesas = TotalMesas + Mesas

        ' Row 6 adds up rows 1 to 5; for example, sections of 42.50, 10, 0, 8 and 0 give a total
        ' of 60.50.
        dtInformes.AddFpRow(6, zSQL.FechaMinima, TotalImporte, 0, 0, CInt(TotalComensales), CInt(TotalMesas), 0, "TOTAL", "", "", 0)

        ' The finished six-row table is handed to the report for display.
        EnlazarListado(dtInformes)

    End Sub

End Class

End Class
