' Builds the data for two sales reports from document headers and cash tables.
' TerminalDailySalesReport groups documents other than Tipo 4 by terminal and date within the
' parameter ranges, merges them into one line per terminal and date, and binds that table to the
' main listing and two subreports. DailyClosingReport covers one terminal and one date. It totals
' the documents per Tipo with start and end numbers and a tax breakdown per rate, then compares
' the counted amounts of the cash count with the sales per payment form to list discrepancies.
' Both classes override GenerarDatos, build their filters with ParametroSQL, and end by binding
' tables with EnlazarListado and EnlazarSublistado.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports

    ''' <summary>
    ''' Produces one report line per terminal and calendar date, holding the total amount, the
    ''' ticket count, the Comensales sum and a weekday number from 1 (Monday) to 7 (Sunday).
    ''' </summary>
    Public Class TerminalDailySalesReport : Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim Dt As New DsListadosEspeciales.DtEspecial18DataTable
            Dim DtLi As DsInformes.GeneralDataTable = New DsInformes.GeneralDataTable
            Dim DtDocs As New DsDocumentos.Documentos_CabeceraDataTable
            Dim FiltroCabe As String

            ' ParametroSQL returns values already quoted as SQL literals. A shift value of 'T'
            ' drops the Turno condition so all shifts are included, and any other value restricts
            ' the report to that one shift. Both branches exclude Tipo 4 and bound terminal and
            ' date inclusively.
            If ParametroSQL("Turno") = "'T'" Then
                FiltroCabe = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & _
                " AND Terminal <= " & ParametroSQL("TerminalFinal") & _
                " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                FiltroCabe = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & _
                " AND Terminal <= " & ParametroSQL("TerminalFinal") & _
                " AND Fecha >= " & ParametroSQL("FechaInicial") & _
                " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                " AND Turno = " & ParametroSQL("Turno")
            End If

            ' Returns one row per terminal and date with the summed Total_Documento, the number of
            ' headers as NumTic and the summed Comensales. The trailing column list is the
            ' grouping.
            Ta.FillMasivo(Dt, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, COUNT(*) as NumTic, SUM(Comensales) as Comensales", _
             "Documentos_Cabecera", FiltroCabe, "Fecha", False, True, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha")

            Dim ContLineas As Integer = 0
            Dim FechaAnt As DateTime
            Dim TerminalAnt As Decimal
            Dim TerminalActual As Decimal

            ' FechaAnt at 01/01/1500 and TerminalAnt at 0 are sentinels meaning no group has been
            ' read yet, so the first row never triggers a flush.
            TerminalAnt = 0

            Dim TerminalNombre As String
            Dim TotalesPorFecha As Decimal
            Dim SearchLin As Boolean
            Dim TicketsPorFecha As Integer
            Dim ComensalesPorFecha As Decimal
            Dim DiaSemana As Integer

            TotalesPorFecha = 0
            TerminalActual = 0

            FechaAnt = CDate("01/01/1500")

            ' Control-break loop over rows sorted by date, then terminal. The running totals of
            ' the open terminal and date are flushed to DtLi whenever either changes. Example:
            ' rows (T1, D1, 100), (T2, D1, 50), (T1, D2, 70) flush T1/D1 with 100 when T2 arrives
            ' and T2/D1 with 50 when D2 arrives. T1/D2 is left for the flush after the loop.
            For Each drL As DsListadosEspeciales.DtEspecial18Row In Dt.Select("", "Fecha,Terminal")
                TerminalActual = drL.Terminal

                ' The sentinel checks keep the first row from flushing an empty group. A previous
                ' terminal number of 0 never counts as a terminal change, so only a date change
                ' can close such a group.
                If (FechaAnt > CDate("01/01/1500") And FechaAnt <> drL.Fecha) Or (TerminalAnt > 0 And TerminalAnt <> TerminalActual) Then
                    SearchLin = False
                    ' Looks for a line already holding this terminal and date. If one exists, its
                    ' values are added to the running totals and written back, instead of adding a
                    ' second line. Example: a stored 40 plus a running 60 leaves 100 on the
                    ' existing line.
                    For Each DrX As DsInformes.GeneralRow In DtLi
                        If DrX.NumericoInt5 = CInt(TerminalAnt) AndAlso DrX.Fecha = FechaAnt Then
                            TotalesPorFecha = TotalesPorFecha + DrX.Numerico1
                            TicketsPorFecha = TicketsPorFecha + DrX.NumericoInt1
                            ComensalesPorFecha = ComensalesPorFecha + DrX.Numerico2
                            DrX.Numerico1 = TotalesPorFecha
                            DrX.NumericoInt1 = TicketsPorFecha
                            DrX.Numerico2 = ComensalesPorFecha
                            SearchLin = True
                        End If
                    Next
                    ' ContLineas counts only the lines actually added, so merged groups leave no
                    ' gaps in the numbering.
                    If Not SearchLin Then
                        ContLineas = ContLineas + 1
                        TerminalNombre = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TerminalAnt)

                        ' DayOfWeek numbers Sunday as 0, so each day is mapped explicitly to 1 for
                        ' Monday through 7 for Sunday. A Sunday date, for example, stores 7.
                        If FechaAnt.DayOfWeek = DayOfWeek.Monday Then DiaSemana = 1
                        If FechaAnt.DayOfWeek = DayOfWeek.Tuesday Then DiaSemana = 2
                        If FechaAnt.DayOfWeek = DayOfWeek.Wednesday Then DiaSemana = 3
                        If FechaAnt.DayOfWeek = DayOfWeek.Thursday Then DiaSemana = 4
                        If FechaAnt.DayOfWeek = DayOfWeek.Friday Then DiaSemana = 5
                        If FechaAnt.DayOfWeek = DayOfWeek.Saturday Then DiaSemana = 6
                        If FechaAnt.DayOfWeek = DayOfWeek.Sunday Then DiaSemana = 7

                        ' Positional arguments put the total in Numerico1, the Comensales sum in
                        ' Numerico2, the tickets in NumericoInt1, the weekday in NumericoInt2 and
                        ' the terminal in NumericoInt5. These are the fields the merge lookup
                        ' above reads back.
                        DtLi.AddGeneralRow(ContLineas, FechaAnt, TotalesPorFecha, ComensalesPorFecha, 0, 0, 0, 0, 0, 0, 0, 0, TicketsPorFecha, DiaSemana, 0, 0, CInt(TerminalAnt), TerminalNombre, "", "", "", "", "", "", "", "", "")
                    End If

                    ' Clears the accumulators so the current row starts the next group.
                    TotalesPorFecha = 0
                    TicketsPorFecha = 0
                    ComensalesPorFecha = 0
                End If

                ' The current row is added after any flush, so it always belongs to the group that
                ' is now open.
                TotalesPorFecha = TotalesPorFecha + drL.Total_Documento
                TicketsPorFecha = TicketsPorFecha + CType(drL.NumTic, Integer)
                ComensalesPorFecha = ComensalesPorFecha + drL.Comensales

                FechaAnt = drL.Fecha
                TerminalAnt = drL.Terminal
            Next

            ' Flushes the last open group, which the loop leaves pending, with the same
            ' merge-or-add steps as inside the loop. With no input rows, FechaAnt stays at the
            ' sentinel and nothing is added.
            If FechaAnt > CDate("01/01/1500") Then
                SearchLin = False
                For Each DrX As DsInformes.GeneralRow In DtLi
                    If DrX.NumericoInt5 = CInt(TerminalAnt) AndAlso DrX.Fecha = FechaAnt Then
                        TotalesPorFecha = TotalesPorFecha + DrX.Numerico1
                        TicketsPorFecha = TicketsPorFecha + DrX.NumericoInt1
                        ComensalesPorFecha = ComensalesPorFecha + DrX.Numerico2
                        DrX.Numerico1 = TotalesPorFecha
                        DrX.NumericoInt1 = TicketsPorFecha
                        DrX.Numerico2 = ComensalesPorFecha
                        SearchLin = True
                    End If
                Next
                If Not SearchLin Then
                    ContLineas = ContLineas + 1
                    TerminalNombre = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TerminalAnt)

                    If FechaAnt.DayOfWeek = DayOfWeek.Monday Then DiaSemana = 1
                    If FechaAnt.DayOfWeek = DayOfWeek.Tuesday Then DiaSemana = 2
                    If FechaAnt.DayOfWeek = DayOfWeek.Wednesday Then DiaSemana = 3
                    If FechaAnt.DayOfWeek = DayOfWeek.Thursday Then DiaSemana = 4
                    If FechaAnt.DayOfWeek = DayOfWeek.Friday Then DiaSemana = 5
                    If FechaAnt.DayOfWeek = DayOfWeek.Saturday Then DiaSemana = 6
                    If FechaAnt.DayOfWeek = DayOfWeek.Sunday Then DiaSemana = 7

                    DtLi.AddGeneralRow(ContLineas, FechaAnt, TotalesPorFecha, ComensalesPorFecha, 0, 0, 0, 0, 0, 0, 0, 0, TicketsPorFecha, DiaSemana, 0, 0, CInt(TerminalAnt), TerminalNombre, "", "", "", "", "", "", "", "", "")
                End If
            End If

            ' The header shows the descriptions of both ends of the terminal range, taken from the
            ' parameters rather than from the data.
            TerminalNombre = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            AsignarParametro("v1", TituloListado, True)
            AsignarParametro("DescTermIni", TerminalNombre, True)
            TerminalNombre = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            AsignarParametro("DescTermFin", TerminalNombre, True)
            ' The same table feeds the main listing and both summary subreports.
            Me.EnlazarListado(DtLi)
            Me.EnlazarSublistado("xResumen", DtLi)
            Me.EnlazarSublistado("xResumen2", DtLi)
        End Sub
    End Class

    ''' <summary>
    ''' Builds a closing summary for the single terminal in TerminalInicial and the single date in
    ''' FechaInicial. The final-range parameters are not read.
    ''' </summary>
    Public Class DailyClosingReport : Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            Dim DtLi As DsInformes.GeneralDataTable = New DsInformes.GeneralDataTable
            Dim DtCab As New DsInformesDos.DtResumenDiarioDataTable
            Dim drC As DsInformesDos.DtResumenDiarioRow
            Dim DtIvas As New DsInformes.IvaDataTable
            Dim MensajeFinTicket As String = ""
            Dim DtCaja As New DsCaja.Caja_LineasDataTable
            Dim dtF As New DsInformes.FpDataTable
            Dim DtTerminales As New DsTerminales.TerminalesDataTable
            Dim total As Decimal
            ' This filter is reused for the headers, Caja_Lineas, Caja_Arqueo and
            ' Caja_LineasArqueo, so every section covers the same terminal and day.
            Dim Filtro As String = "Terminal = " & ParametroSQL("TerminalInicial") & " AND Fecha = " & ParametroSQL("FechaInicial")
            ' Returns one row per terminal, Tipo, terminal description and set of five tax rates,
            ' with the number range, count, total, summed bases and summed tax amounts. Ordering
            ' by Tipo and then NumInicial puts the lowest start number first within each type.
            Ta.FillMasivo(DtCab, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, MIN(Documentos_Cabecera.Numero_Documento) AS NumInicial, " & _
            "MAX(Documentos_Cabecera.Numero_Documento) AS NumFinal, COUNT(*) AS NumTic, " & _
            "SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, " & _
            "Terminales.Descripcion, Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4," & _
            "Documentos_Cabecera.IVA5, SUM(Documentos_Cabecera.Base1) AS Base1, SUM(Documentos_Cabecera.Base2) AS Base2, SUM(Documentos_Cabecera.Base3) AS Base3," & _
            "SUM(Documentos_Cabecera.Base4) AS Base4, SUM(Documentos_Cabecera.Base5) AS Base5, " & _
            "SUM(Documentos_Cabecera.Importe_IVA1) AS Importe_IVA1," & _
            "SUM(Documentos_Cabecera.Importe_IVA2) AS Importe_IVA2, " & _
            "SUM(Documentos_Cabecera.Importe_IVA3) AS Importe_IVA3," & _
            "SUM(Documentos_Cabecera.Importe_IVA4) AS Importe_IVA4, " & _
            "SUM(Documentos_Cabecera.Importe_IVA5) AS Importe_IVA5" & vbTab & vbTab & " " & vbTab, "Documentos_Cabecera LEFT OUTER JOIN Terminales ON Documentos_Cabecera.Terminal = Terminales.Codigo", Filtro, "Tipo,Terminal,NumInicial", False, True, _
            "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, Terminales.Descripcion, Documentos_Cabecera.IVA5," & _
            "Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4")
            Dim ContLineas As Integer = 0
            Dim ContLineasIVAS As Integer = 0
            Dim TotalPorFechaT1 As Decimal = 0
            Dim TotalTicketsPorFechaT1 As Decimal = 0
            Dim x As Integer


            ' Parallel 100-slot arrays hold the tax breakdown of the open group. The same index
            ' holds the rate, its summed base and its summed tax amount, and slots fill from 0
            ' upwards.
            Dim TotalesIvasT1(99) As Decimal
            Dim IvasPorcentajeT1(99) As Decimal
            Dim CuotasIvasT1(99) As Decimal
            ' Here DiaSemana holds the Tipo of the open group, not a weekday. TerminalAnt and
            ' DiaSemana at 0 mean no group is open yet.
            Dim TerminalAnt As Decimal = 0
            Dim DiaSemana As Integer = 0
            Dim NumInicial As String = ""
            Dim NumFinal As String = ""
            Dim FinActual As Decimal
            Dim C As Integer
            Dim dr3 As DsInformes.FpRow
            Dim ImporteDiferencia As Decimal
            Dim cont As Decimal
            ' Control break on terminal or Tipo. When either changes, the open group is written as
            ' one DtLi line plus one DtIvas line per used tax slot, and the accumulators are
            ' cleared before the current row is added.
            For Each drC In DtCab
                ' Only the first row of the whole run sets NumInicial here; later groups take
                ' theirs at the break.
                If NumInicial.Trim = "" Then NumInicial = drC.NumInicial
                If (TerminalAnt > 0 AndAlso TerminalAnt <> drC.Terminal) Or (DiaSemana > 0 AndAlso DiaSemana <> drC.Tipo) Then
                    'Aquí ya estoy en T2
                    ContLineas += 1
                    ' The line carries the total in Numerico1, the ticket count in Numerico2, the
                    ' terminal in Numerico3 and Tipo in NumericoInt1. The start number, end number
                    ' and description fill the first three text columns.
                    DtLi.AddGeneralRow(ContLineas, zSQL.FechaMinima(), TotalPorFechaT1, TotalTicketsPorFechaT1, TerminalAnt, 0, 0, 0, 0, 0, 0, 0, DiaSemana, 0, 0, 0, 0, NumInicial, NumFinal, MensajeFinTicket, "", "", "", "", "", "", "")
                    TotalPorFechaT1 = 0
                    TotalTicketsPorFechaT1 = 0
                    NumInicial = drC.NumInicial
                    NumFinal = ""
                    ' Only slots with a nonzero base are written. ContLineasIVAS numbers the tax
                    ' rows across all groups.
                    For i = 0 To 99
                        If TotalesIvasT1(i) <> 0 Then
                            ContLineasIVAS = ContLineasIVAS + 1
                            DtIvas.AddIvaRow(ContLineasIVAS, zSQL.FechaMinima(), IvasPorcentajeT1(i), TotalesIvasT1(i), CuotasIvasT1(i), DiaSemana, 0, 0, NombreImpuesto, "", "", TerminalAnt)
                        End If
                    Next
                    ' All 100 slots must be cleared, because the slot search below recognises an
                    ' empty slot by its zero base and zero rate.
                    For i = 0 To 99
                        TotalesIvasT1(i) = 0
                        IvasPorcentajeT1(i) = 0
                        CuotasIvasT1(i) = 0
                    Next
                End If

                TotalPorFechaT1 = TotalPorFechaT1 + drC.Total_Documento
                TotalTicketsPorFechaT1 = TotalTicketsPorFechaT1 + drC.NumTic
                ' NumFinal keeps the highest end number of the group, comparing the six characters
                ' from index 7. A stored value that is not numeric there counts as 0. Example: a
                ' stored 000120 against a row's 000135 keeps the row's number. Each row's NumFinal
                ' needs at least 13 characters with digits in that span, or the substring or the
                ' conversion throws.
                If NumFinal <> "" Then
                    If IsNumeric(NumFinal.Substring(7, 6)) Then
                        FinActual = CType(NumFinal.Substring(7, 6), Decimal)
                    Else
                        FinActual = 0
                    End If
                    If CType(drC.NumFinal.Substring(7, 6), Decimal) > FinActual Then
                        NumFinal = drC.NumFinal
                    End If
                Else
                    NumFinal = drC.NumFinal
                End If
                ' The open group's keys are recorded after the break test, so the next row is
                ' compared against this one.
                DiaSemana = CType(drC.Tipo, Integer)
                TerminalAnt = drC.Terminal
                ' The terminal description goes out as the end text only when it has one. The
                ' last row of a group decides it.
                If drC.IsDescripcionNull = False Then
                    MensajeFinTicket = drC.Descripcion
                Else
                    MensajeFinTicket = ""
                End If

                ' Each base and rate pair is folded into the slot holding the same rate. The
                ' search stops at the first slot with that rate; otherwise IndiceIva ends one past
                ' the last slot with a nonzero base. Example: with slots 21 (base 100) and 10
                ' (base 50), a rate of 4 gives index 2 and a rate of 10 gives index 1. A group
                ' holds at most 100 distinct rates.
                If drC.Base1 <> 0 Then
                    Dim IndiceIva As Integer = 0
                    For i = 0 To 99
                        If IvasPorcentajeT1(i) = drC.IVA1 Then
                            IndiceIva = i
                            Exit For
                        Else
                            If TotalesIvasT1(i) <> 0 Then IndiceIva = i + 1
                        End If
                    Next
                    IvasPorcentajeT1(IndiceIva) = drC.IVA1
                    TotalesIvasT1(IndiceIva) += drC.Base1
                    CuotasIvasT1(IndiceIva) += drC.Importe_IVA1
                End If

                ' Same slot search as for the first pair, applied to the second rate and base.
                If drC.Base2 <> 0 Then
                    Dim IndiceIva As Integer = 0
                    For i = 0 To 99
                        If IvasPorcentajeT1(i) = drC.IVA2 Then
                            IndiceIva = i
                            Exit For
                        Else
                            If TotalesIvasT1(i) <> 0 Then IndiceIva = i + 1
                        End If
                    Next
                    IvasPorcentajeT1(IndiceIva) = drC.IVA2
                    TotalesIvasT1(IndiceIva) += drC.Base2
                    CuotasIvasT1(IndiceIva) += drC.Importe_IVA2
                End If

                ' Same slot search, applied to the third rate and base.
                If drC.Base3 <> 0 Then
                    Dim IndiceIva As Integer = 0
                    For i = 0 To 99
                        If IvasPorcentajeT1(i) = drC.IVA3 Then
                            IndiceIva = i
                            Exit For
                        Else
                            If TotalesIvasT1(i) <> 0 Then IndiceIva = i + 1
                        End If
                    Next
                    IvasPorcentajeT1(IndiceIva) = drC.IVA3
                    TotalesIvasT1(IndiceIva) += drC.Base3
                    CuotasIvasT1(IndiceIva) += drC.Importe_IVA3
                End If

                ' Same slot search, applied to the fourth rate and base.
                If drC.Base4 <> 0 Then
                    Dim IndiceIva As Integer = 0
                    For i = 0 To 99
                        If IvasPorcentajeT1(i) = drC.IVA4 Then
                            IndiceIva = i
                            Exit For
                        Else
                            If TotalesIvasT1(i) <> 0 Then IndiceIva = i + 1
                        End If
                    Next
                    IvasPorcentajeT1(IndiceIva) = drC.IVA4
                    TotalesIvasT1(IndiceIva) += drC.Base4
                    CuotasIvasT1(IndiceIva) += drC.Importe_IVA4
                End If

                ' Same slot search, applied to the fifth rate and base.
                If drC.Base5 <> 0 Then
                    Dim IndiceIva As Integer = 0
                    For i = 0 To 99
                        If IvasPorcentajeT1(i) = drC.IVA5 Then
                            IndiceIva = i
                            Exit For
                        Else
                            If TotalesIvasT1(i) <> 0 Then IndiceIva = i + 1
                        End If
                    Next
                    IvasPorcentajeT1(IndiceIva) = drC.IVA5
                    TotalesIvasT1(IndiceIva) += drC.Base5
                    CuotasIvasT1(IndiceIva) += drC.Importe_IVA5
                End If
            Next
            ' Flushes the last group the same way as the break. It is skipped when no header row
            ' was read, or when the last terminal or Tipo is 0.
            If TerminalAnt > 0 AndAlso DiaSemana > 0 Then
                'Aquí ya estoy en T2
                ContLineas += 1
                DtLi.AddGeneralRow(ContLineas, zSQL.FechaMinima(), TotalPorFechaT1, TotalTicketsPorFechaT1, TerminalAnt, 0, 0, 0, 0, 0, 0, 0, DiaSemana, 0, 0, 0, 0, NumInicial, NumFinal, MensajeFinTicket, "", "", "", "", "", "", "")
                TotalPorFechaT1 = 0
                TotalTicketsPorFechaT1 = 0
                NumInicial = ""
                NumFinal = ""
                For i = 0 To 99
                    If TotalesIvasT1(i) <> 0 Then
                        ContLineasIVAS = ContLineasIVAS + 1
                        DtIvas.AddIvaRow(ContLineasIVAS, zSQL.FechaMinima(), IvasPorcentajeT1(i), TotalesIvasT1(i), CuotasIvasT1(i), DiaSemana, 0, 0, NombreImpuesto, "", "", TerminalAnt)
                    End If
                Next
                For i = 0 To 99
                    TotalesIvasT1(i) = 0
                    IvasPorcentajeT1(i) = 0
                    CuotasIvasT1(i) = 0
                Next
            End If

            ' All cash lines of the terminal and day, ordered by payment form, go unprocessed to
            ' the xCaja subreport.
            Ta.FillMasivo(DtCaja, "*", "Caja_Lineas", Filtro, "FormaPago", False, True, "")
            Dim DtCajaAr As New DsCaja.Caja_ArqueoDataTable
            Dim dr As DsCaja.Caja_ArqueoRow
            ' These three arrays are indexed by the payment form code itself, so codes must lie
            ' between 0 and 99. They keep their contents across the whole arqueo loop and are read
            ' again by the discrepancy passes.
            Dim FormasPagoCaja(99) As String
            Dim CodigosFormasPagoCaja(99) As Decimal
            Dim TotalesFormasPagoCaja(99) As Decimal
            Dim dtArq As New DsInformes.IvaDataTable
            Dim NumeroLineas As Integer = 0
            Dim R As New CashClosing(True, True, False, False)
            Dim TotalesSintetico(5) As Decimal
            Dim Validador As New TerminalMaintenanceValidator(False, False, False, False, False)
            Dim dtACaja As New DsCaja.Caja_LineasArqueoDataTable
            Dim drA As DsCaja.Caja_LineasArqueoRow
            Ta.FillMasivo(DtCajaAr, "*", "Caja_Arqueo", Filtro, "", False, True, "")
            ' For each cash count row, the loop sums the counted amounts per payment form and
            ' writes them and the deposit total to dtArq. It adds an exits line when Leer
            ' succeeds, then builds the sales summary per payment form in dtF.
            For Each dr In DtCajaAr.Select("", "Terminal,Fecha")
                Ta.FillMasivo(dtACaja, "*", "Caja_LineasArqueo", Filtro, "", False, True, "")
                ' Each counted line adds its amount to the slot of its payment form and stores the
                ' form's code and name there, so several lines of one form sum into one slot.
                For Each drA In dtACaja.Select("", "Linea")
                    CodigosFormasPagoCaja(CType(drA.FormaPago, Integer)) = drA.FormaPago
                    Dim Forma As String = PaymentFormNames.FindPaymentMethod(drA.FormaPago)
                    FormasPagoCaja(CType(drA.FormaPago, Integer)) = Forma
                    TotalesFormasPagoCaja(CType(drA.FormaPago, Integer)) += drA.Importe
                Next
                ' Slot 0 is never written out, because the scan starts at 1 and a used slot is
                ' recognised by a code above 0.
                For i = 1 To 99
                    If CodigosFormasPagoCaja(i) > 0 Then
                        NumeroLineas += 1
                        dtArq.AddIvaRow(NumeroLineas, dr.Fecha, TotalesFormasPagoCaja(i), 0, 0, 0, 0, CType(CodigosFormasPagoCaja(i), Integer), FormasPagoCaja(i), "", "", dr.Terminal)
                    End If
                Next
                NumeroLineas += 1
                ' The five deposits are summed into total, which is also added to the cash sales
                ' below.
                total = dr.Deposito_T1 + dr.Deposito_T2 + dr.Deposito_T3 + dr.Deposito_T4 + dr.Deposito_T5
                dtArq.AddIvaRow(NumeroLineas, dr.Fecha, 0, total, 0, 0, 0, 0, "", "DEPOSITO", "", dr.Terminal)

                Dim TotalSalidasF As Decimal = 0
                ' The five results of SumarRangoFormasPago go into one TOTAL SALIDAS line, added
                ' only when Leer succeeds. Element 0 of TotalesSintetico is unused.
                If R.Leer(dr.Terminal, dr.Fecha) Then
                    For x = 1 To 5
                        R.SumarRangoFormasPago(x, 0, 99, True, 2, TotalesSintetico(x))
                    Next

                    TotalSalidasF = TotalesSintetico(1) + TotalesSintetico(2) + TotalesSintetico(3) + TotalesSintetico(4) + TotalesSintetico(5)

                    NumeroLineas += 1
                    dtArq.AddIvaRow(NumeroLineas, dr.Fecha, 0, 0, TotalSalidasF, 0, 0, 0, "", "", "TOTAL SALIDAS", dr.Terminal)
                End If

                Dim FormasPago As Decimal() = Nothing
                Dim Importes As Decimal() = Nothing
                Dim Ticket As String() = Nothing
                C = 0
                ' LeerVentasFormasPago fills the three arrays. They are read at indexes 1 to 99, so each must hold
                ' at least 100 elements, and a FormasPago value above 0 marks a used slot.
                R.LeerVentasFormasPago(FormasPago, Ticket, Importes)

                Dim IncrementarContado As Decimal = 0
                Dim TieneContado As Boolean = False

                ' Payment form 1 counts as cash, and its sales amount is raised by the deposit
                ' total. Example: cash sales of 500 with deposits of 20 go into dtF as 520.
                For C = 1 To 99
                    If FormasPago(C) > 0 Then

                        If FormasPago(C) = 1 Then
                            TieneContado = True
                            'SI es de contado  lo incrementaremos con la diferencia de caja
                            Importes(C) += total
                        End If

                        IncrementarContado += Importes(C)
                        ' dtF stores the payment code in Numerico1 and the amount in Numerico2;
                        ' the discrepancy pass reads both back.
                        dtF.AddFpRow(C, zSQL.FechaMinima(), FormasPago(C), Importes(C), 0, 0, 0, 0, Ticket(C), "", "", 0)
                    End If
                Next
                ' When the sales have no cash form, a cash row is still written holding only the
                ' deposit total. C is 100 after the loop, so that row gets line number 100.
                If Not TieneContado Then
                    FormasPago(1) = 1
                    Ticket(1) = "CONTADO"
                    Importes(1) = total
                    'SI es de contado  lo incrementaremos con la diferencia de caja
                    IncrementarContado += Importes(1)
                    dtF.AddFpRow(C, zSQL.FechaMinima(), 1, Importes(1), 0, 0, 0, 0, Ticket(1), "", "", 0)
                End If
            Next

            ' A discrepancy is the counted amount minus the sales amount for a payment form. Each
            ' dtF row is matched to the counted slot with the same code, and that slot's code is
            ' then zeroed, so it is used only once and is left out of the next pass. Example: 300
            ' counted against 310 sold by card gives -10.
            Dim dtDescuadres As New DsInformes.FpDataTable
            cont = 0
            For Each dr3 In dtF.Select("", "Numerico1")
                For C = 1 To 99
                    If CodigosFormasPagoCaja(C) = dr3.Numerico1 Then
                        ImporteDiferencia = TotalesFormasPagoCaja(C) - dr3.Numerico2
                        cont = cont + 1
                        dtDescuadres.AddFpRow(cont, zSQL.FechaMinima(), CodigosFormasPagoCaja(C), ImporteDiferencia, 0, 0, 0, 0, FormasPagoCaja(C), "", "", 0)
                        CodigosFormasPagoCaja(C) = 0
                    End If
                Next
            Next

            ' Forms that were counted but have no sales row get their whole counted amount as the
            ' discrepancy. Forms that were sold but never counted get no discrepancy line.
            For C = 1 To 99
                If CodigosFormasPagoCaja(C) > 0 Then
                    ImporteDiferencia = TotalesFormasPagoCaja(C)
                    cont = cont + 1
                    dtDescuadres.AddFpRow(cont, zSQL.FechaMinima(), CodigosFormasPagoCaja(C), ImporteDiferencia, 0, 0, 0, 0, FormasPagoCaja(C), "", "", 0)
                End If
            Next

            AsignarParametro("xTitulo", TituloListado, True)

            ' Binds the closing lines as the main listing and each intermediate table to its
            ' subreport.
            Me.EnlazarListado(DtLi)
            Me.EnlazarSublistado("xIvas", DtIvas)
            Me.EnlazarSublistado("xCaja", DtCaja)
            Me.EnlazarSublistado("xResumenFP", dtF)
            Me.EnlazarSublistado("xArqueoReal", dtArq)
            Me.EnlazarSublistado("xDescuadres", dtDescuadres)
        End Sub
    End Class

End Class
