' Holds a bill total publicly, with base amount, date and tax amount in private fields.
Imports CapaDatos
Imports CapaUtil

Public Class SalonSummaryBuilder
    ''' <summary>
    ''' A positive iTerminal filters by terminal. A positive nSalon filters by that salon, 0 means
    ''' every salon in the Salones table, and a negative value adds no salon filter. An sTurno of
    ''' "T" means all shifts. dFechaInforme limits only the two settled sections, never the pending
    ''' ones.
    ''' </summary>
    Public Shared Function BuildSalonSummary(ByVal iTerminal As Decimal, ByVal sTurno As String, ByVal nSalon As Decimal, ByVal dFechaInforme As DateTime) As DataTable
        Dim dtResumenSalones As DataTable = New DataTable
        dtResumenSalones = New DataTable("ResumenSalones")

        ' Codigo holds the section code (1 to 5). The other columns are strings because the counts
        ' and amounts are stored already formatted for display.
        dtResumenSalones.Columns.Add(New DataColumn("Codigo", GetType(Decimal)))
        dtResumenSalones.Columns.Add(New DataColumn("Descripcion", GetType(String)))
        dtResumenSalones.Columns.Add(New DataColumn("Comensales", GetType(String)))
        dtResumenSalones.Columns.Add(New DataColumn("Importes", GetType(String)))
        dtResumenSalones.Columns.Add(New DataColumn("MesasOperaciones", GetType(String)))

        ' The filter is built as a plain condition text and handed to Fill. It is rebuilt from
        ' empty for each of the four sections.
        Dim sCondicion As String = ""
        Dim dtCarta As DataTable = New DataTable
        Dim daComandas_Cabecera As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter()
        Dim daSalones As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter()
        ' Each section keeps its own diners, amount and count accumulators, so one section's sums
        ' never mix into another row before the final total.
        Dim TotalComensales As Decimal = 0
        Dim TotalImporte As Decimal = 0
        Dim TotalMesas As Decimal = 0

        Dim TotalComensalesCobrados As Decimal = 0
        Dim TotalImporteCobrados As Decimal = 0
        Dim TotalMesasCobrados As Decimal = 0

        Dim TotalComensalesBarraCobrados As Decimal = 0
        Dim TotalImporteBarraCobrados As Decimal = 0
        Dim TotalMesasBarraCobrados As Decimal = 0

        Dim TotalComensalesBarra As Decimal = 0
        Dim TotalImporteBarra As Decimal = 0
        Dim TotalMesasBarra As Decimal = 0

        Dim TotalGeneralComensales As Decimal = 0
        Dim TotalGeneralImporte As Decimal = 0
        Dim TotalGeneralMesas As Decimal = 0
        Dim sCondicionSalones As String

        Dim dt As DataTable
        Dim dr As DataRow
        Dim NombreSalones As String
        Dim ElSeparador As String
        Dim drComandas_Cabecera As DsComandas.Comandas_CabeceraRow
        Dim drDocumentos_Cabecera As DsDocumentos.Documentos_CabeceraRow
        Dim dtSalones As DsSalones.SalonesDataTable
        Dim drSalones As DataRow()

        Dim dtComandas_Cabecera As DsComandas.Comandas_CabeceraDataTable = New DsComandas.Comandas_CabeceraDataTable
        Dim dtDocumentos_Cabecera As DsDocumentos.Documentos_CabeceraDataTable = New DsDocumentos.Documentos_CabeceraDataTable
        Dim i As Integer

        '////COMANDAS PENDIENTES DE FACTURAR

        If iTerminal > 0 Then
            ' The filter is added only for a terminal above zero, so 0 or a negative value means
            ' all terminals.
            sCondicion = "Terminal = " & iTerminal
        End If
        ' The shift value is appended without quotes. Each clause is prefixed with AND only when a
        ' previous clause exists.
        If sTurno <> "T" Then
            If sCondicion.Length = 0 Then
                sCondicion = "Turno = " & sTurno
            Else
                sCondicion = sCondicion & " AND Turno = " & sTurno
            End If
        End If
        ' Unbilled orders are matched on Salon_Barra.
        If nSalon = 0 Then ' ES el resumen de todos los salones

            dtSalones = New DsSalones.SalonesDataTable

            daSalones.Fill(dtSalones, "*", "Salones", "", "", False, True, "")

            NombreSalones = ""
            ElSeparador = ""
            drSalones = dtSalones.Select()
            For i = 0 To drSalones.Length - 1
                dr = CType(drSalones(i), DataRow)
                If NombreSalones.Length > 0 Then
                    ElSeparador = " OR "
                End If
                ' The separator turns to " OR " once the list is non-empty. For salon codes 1 and
                ' 4 this yields "Salon_Barra = 1 OR Salon_Barra = 4".
                NombreSalones &= String.Format("{0}Salon_Barra = {1}", ElSeparador, dr("Codigo"))

            Next i
            ' The parentheses keep the OR list grouped when it is joined with AND. The leading
            ' space lets " AND" connect directly, for example "Terminal = 3 AND (Salon_Barra = 1
            ' OR Salon_Barra = 4) ".
            NombreSalones = String.Format(" ({0}) ", NombreSalones)

            If sCondicion.Length = 0 Then sCondicion = NombreSalones Else sCondicion = sCondicion & " AND" & NombreSalones

        Else
            If nSalon > 0 Then
                If sCondicion.Length = 0 Then
                    sCondicion = "Salon_Barra = " & nSalon
                Else
                    sCondicion = sCondicion & " AND Salon_Barra = " & nSalon
                End If
            End If
        End If
        'Solo las comandas no facturadas
        If sCondicion.Length = 0 Then
            ' Numero_Slip = 0 selects orders with no slip number yet, which is how this section
            ' treats an order as not billed.
            sCondicion = "Numero_Slip = 0"
        Else
            sCondicion = sCondicion & " AND Numero_Slip = 0"
        End If

        daComandas_Cabecera.Fill(dtComandas_Cabecera, "*", "Comandas_Cabecera", sCondicion, "", False, True, "")

        For Each drComandas_Cabecera In dtComandas_Cabecera.Select()

            ' Each order contributes its diners and its total including tip, and counts as one
            ' table.
            TotalComensales += drComandas_Cabecera.Comensales
            TotalImporte += drComandas_Cabecera.Total_Con_Propina
            TotalMesas += 1

        Next

        dr = dtResumenSalones.NewRow
        ' Although it is added first, this row carries code 2. Code 1 goes to the settled row that
        ' follows.
        dr(0) = 2
        dr(1) = "MESAS PENDIENTES DE FACTURAR"
        dr(2) = CStr(TotalComensales)
        dr(3) = zDecimales.bDecPrecioParaTotal(TotalImporte)
        dr(4) = CStr(TotalMesas)
        dtResumenSalones.Rows.Add(dr)

        '/////COMANDAS COBRADAS

        sCondicion = ""

        If iTerminal > 0 Then
            sCondicion = "Terminal = " & iTerminal
        End If
        If sTurno <> "T" Then
            If sCondicion.Length = 0 Then
                sCondicion = "Turno = " & sTurno
            Else
                sCondicion = sCondicion & " AND Turno = " & sTurno
            End If
        End If
        ' Settled documents are matched on the Salon column rather than Salon_Barra. Otherwise the
        ' salon list is built the same way as in the first section.
        If nSalon = 0 Then ' ES el resumen de todos los salones

            sCondicionSalones = ""
            ElSeparador = ""
            dtSalones = New DsSalones.SalonesDataTable

            daSalones.Fill(dtSalones, "*", "Salones", "", "", False, True, "")
            For Each dr In dtSalones.Select()
                If sCondicionSalones.Length > 0 Then
                    ElSeparador = " OR "
                End If
                sCondicionSalones &= String.Format("{0}Salon = {1}", ElSeparador, dr("Codigo"))
            Next
            sCondicionSalones = String.Format(" ({0}) ", sCondicionSalones)

            If sCondicion.Length = 0 Then sCondicion = sCondicionSalones Else sCondicion = sCondicion & " AND" & sCondicionSalones

        Else
            If nSalon > 0 Then
                If sCondicion.Length = 0 Then
                    sCondicion = "Salon = " & nSalon
                Else
                    sCondicion = sCondicion & " AND Salon = " & nSalon
                End If
            End If
        End If

        If sCondicion.Length > 0 Then
            ' Both bounds are the report date, so only documents from that single day are counted.
            sCondicion &= " AND " & zSQL.FechaEntre("Fecha", dFechaInforme, dFechaInforme)
        Else
            sCondicion = zSQL.FechaEntre("Fecha", dFechaInforme, dFechaInforme)
        End If
        ' Pendiente = 'False' keeps only documents that are no longer pending.
        sCondicion &= " AND Pendiente = 'False'"

        ' The Comandas_Cabecera adapter object is reused here to fill the documents table, with
        ' Documentos_Cabecera named as the source.
        daComandas_Cabecera.Fill(dtDocumentos_Cabecera, "*", "Documentos_Cabecera", sCondicion, "", False, True, "")

        For Each drDocumentos_Cabecera In dtDocumentos_Cabecera.Select()
            TotalComensalesCobrados += drDocumentos_Cabecera.Comensales
            TotalImporteCobrados += drDocumentos_Cabecera.Total_Con_Propina
            TotalMesasCobrados += 1
        Next

        dr = dtResumenSalones.NewRow
        dr(0) = 1
        dr(1) = "MESAS COBRADAS"
        dr(2) = CStr(TotalComensalesCobrados)
        dr(3) = zDecimales.bDecPrecioParaTotal(TotalImporteCobrados)
        dr(4) = CStr(TotalMesasCobrados)
        dtResumenSalones.Rows.Add(dr)

        '////COMANDAS BARRA COBRADAS

        sCondicion = ""

        If iTerminal > 0 Then
            sCondicion = "Terminal = " & iTerminal
        End If
        If sTurno <> "T" Then
            If sCondicion.Length = 0 Then
                sCondicion = "Turno = " & sTurno
            Else
                sCondicion = sCondicion & " AND Turno = " & sTurno
            End If
        End If
        'Solo las comandas Barra
        If sCondicion.Length = 0 Then
            ' Bar documents are picked by Salon = 0, ignoring nSalon.
            sCondicion = "Salon = 0"
        Else
            sCondicion = sCondicion & " AND Salon = 0"
        End If
        If sCondicion.Length > 0 Then
            sCondicion &= " AND " & zSQL.FechaEntre("Fecha", dFechaInforme, dFechaInforme)
        Else
            sCondicion = zSQL.FechaEntre("Fecha", dFechaInforme, dFechaInforme)
        End If
        ' Origen_Comanda = 0 further restricts the settled bar documents. The date and pending
        ' filters match those of the settled-tables section.
        sCondicion = sCondicion & " AND Pendiente = 'False' and Origen_Comanda = 0"

        daComandas_Cabecera.Fill(dtDocumentos_Cabecera, "*", "Documentos_Cabecera", sCondicion, "", False, True, "")

        For Each drDocumentos_Cabecera In dtDocumentos_Cabecera.Select()
            TotalComensalesBarraCobrados += drDocumentos_Cabecera.Comensales
            TotalImporteBarraCobrados += drDocumentos_Cabecera.Total_Con_Propina
            TotalMesasBarraCobrados += 1
        Next

        dr = dtResumenSalones.NewRow
        dr(0) = 3
        dr(1) = "COMANDAS BARRA COBRADAS"
        dr(2) = CStr(TotalComensalesBarraCobrados)
        dr(3) = zDecimales.bDecPrecioParaTotal(TotalImporteBarraCobrados)
        dr(4) = CStr(TotalMesasBarraCobrados)
        dtResumenSalones.Rows.Add(dr)

        '////BARRA PENDIENTE DE FACTURAR

        sCondicion = ""

        If iTerminal > 0 Then
            sCondicion = "Terminal = " & iTerminal
        End If
        If sTurno <> "T" Then
            If sCondicion.Length = 0 Then
                sCondicion = "Turno = " & sTurno
            Else
                sCondicion = sCondicion & " AND Turno = " & sTurno
            End If
        End If

        'Solo las comandas Barra
        If sCondicion.Length = 0 Then
            ' Bar orders are picked by Salon_Barra = 0, regardless of nSalon.
            sCondicion = "Salon_Barra = 0"
        Else
            sCondicion = sCondicion & " AND Salon_Barra = 0"
        End If

        If sCondicion.Length = 0 Then
            ' The same unbilled test as the first section applies. No date filter is used here.
            sCondicion = "Numero_Slip = 0"
        Else
            sCondicion = sCondicion & " AND Numero_Slip = 0"
        End If

        daComandas_Cabecera.Fill(dtComandas_Cabecera, "*", "Comandas_Cabecera", sCondicion, "", False, True, "")

        For Each drComandas_Cabecera In dtComandas_Cabecera.Select()

            TotalComensalesBarra += drComandas_Cabecera.Comensales
            TotalImporteBarra += drComandas_Cabecera.Total_Con_Propina
            TotalMesasBarra += 1

        Next

        dr = dtResumenSalones.NewRow
        dr(0) = 4
        dr(1) = "COMANDAS BARRA PENDIENTES DE FACTURAR"
        dr(2) = CStr(TotalComensalesBarra)
        dr(3) = zDecimales.bDecPrecioParaTotal(TotalImporteBarra)
        dr(4) = CStr(TotalMesasBarra)
        dtResumenSalones.Rows.Add(dr)

        'Cálculos Totales
        TotalGeneralComensales = TotalComensales + TotalComensalesCobrados + TotalComensalesBarraCobrados + TotalComensalesBarra
        ' The TOTAL row is the plain sum of the four section rows. For example, 10, 25, 3 and 2
        ' diners give 40.
        TotalGeneralImporte = TotalImporte + TotalImporteCobrados + TotalImporteBarraCobrados + TotalImporteBarra
        TotalGeneralMesas = TotalMesas + TotalMesasCobrados + TotalMesasBarraCobrados + TotalMesasBarra

        dr = dtResumenSalones.NewRow
        dr(0) = 5
        dr(1) = "TOTAL"
        dr(2) = CStr(TotalGeneralComensales)
        dr(3) = zDecimales.bDecPrecioParaTotal(TotalGeneralImporte)
        dr(4) = CStr(TotalGeneralMesas)
        dtResumenSalones.Rows.Add(dr)
        ' The rows come back in insertion order, which gives codes 2, 1, 3, 4, 5. Callers needing
        ' code order must sort on Codigo.
        Return dtResumenSalones
    End Function

#Region "METODOS PUBLICOS"


#End Region


End Class
