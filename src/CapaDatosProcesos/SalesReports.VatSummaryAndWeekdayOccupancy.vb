' Builds two sales listings from document headers that Ta.FillMasivo loads using the report's
' terminal, date and optional turn parameters. VatSummaryReport2 loads the Tipo 6 documents and
' then the Tipo 1 documents. For each set it groups rows by date and series and sums taxable base
' and tax amount per VAT rate into General rows, tagged 1 or 2 by pass. WeekdayOccupancyReport
' keeps documents whose opening hour falls inside an hour window, measures each one's open time,
' and emits one detail row per document plus one total row per weekday. Both classes end by
' assigning report parameters and binding their tables through ParameterListing's EnlazarListado.
Imports CapaDatos
Imports CapaUtil

Public Class SalesReports
#Region " Fichas "

    ''' <summary>
    ''' Produces VAT breakdown rows per date and series, first for Tipo 6 documents and then for
    ''' Tipo 1 documents. The two halves of GenerarDatos differ only in the Tipo filter, the IndPero
    ''' restart and the pass tag written to each row.
    ''' </summary>
    Public Class VatSummaryReport2
        Inherits ParameterListing

        ''' <summary>
        ''' Everything is computed in memory from the loaded headers, and the result is bound to the
        ''' listing only at the end.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim Lista As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim L_Iva As New CapaDatosProcesos.DsInformes.IvaDataTable
            Dim L_General As New CapaDatosProcesos.DsInformes.GeneralDataTable
            Dim LV_Iva As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim LD_Ventas As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim LD_Doc As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim Doc As DsDocumentos.Documentos_CabeceraRow
            Dim FilaIva As DsDocumentos.Documentos_CabeceraRow
            Dim Sql As String

            ' ParametroSQL yields each value as an SQL literal, hence the comparison with the
            ' quoted 'T'. That value adds no Turno condition, so all turns are included; any other
            ' value restricts the filter to that turn.
            If ParametroSQL("Turno") = "'T'" Then
                Sql = "Tipo = 6 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                Sql = "Tipo = 6 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If
            ' Rows come ordered by Fecha and then Numero. The date scan below relies on that
            ' order, so each date appears as one contiguous run.
            Ta.FillMasivo(Lista, "*", "Documentos_Cabecera", Sql, "Fecha,Numero", False, True, "")

            ' IndiceFecha ends as the index of the last distinct date. When no documents match it
            ' stays -1, ListaFecha stays Nothing, and the per-date loop below runs zero times.
            Dim IndiceFecha As Integer = -1
            ' Starting value for the comparison, so that the first document's date differs from it
            ' and opens the first list entry.
            Dim FechaAnterior As Date = "01/01/1500"
            Dim ListaFecha() As Date = Nothing
            For Each Doc In Lista
                If Doc.Fecha <> FechaAnterior Then
                    FechaAnterior = Doc.Fecha
                    IndiceFecha += 1
                    If IndiceFecha = 0 Then
                        ReDim ListaFecha(0)
                    Else
                        ReDim Preserve ListaFecha(IndiceFecha)
                    End If
                    ListaFecha(IndiceFecha) = FechaAnterior
                End If
            Next

            ' Series are collected across all dates at once, so a series can be listed for a date
            ' on which it has no documents. Such a combination emits no rows because its rate
            ' slots stay zero.
            Dim IndiceSerie As Integer = -1
            Dim SerieAnterior As String = ""
            Dim ListaSerie() As String = Nothing
            ' Sorting by Serie makes equal series adjacent. The first row always starts a new
            ' series, so an empty series is also added to the list.
            For Each Doc In Lista.Select("", "Serie")
                If IndiceSerie = -1 OrElse Doc.Serie <> SerieAnterior Then
                    SerieAnterior = Doc.Serie
                    IndiceSerie += 1
                    If IndiceSerie = 0 Then
                        ReDim ListaSerie(0)
                    Else
                        ReDim Preserve ListaSerie(IndiceSerie)
                    End If
                    ListaSerie(IndiceSerie) = SerieAnterior
                End If
            Next


            Dim UltimaSerie As String = ""
            Dim PriSerie As String = ""

            ' Parallel slot arrays for up to 100 distinct VAT rates within one date and series
            ' group. porcen holds the rate, BaseImp the summed taxable base and cuantia the summed
            ' tax amount. A slot is in use while its rate is nonzero.
            Dim porcen(99) As Decimal
            Dim BaseImp(99) As Decimal
            Dim cuantia(99) As Decimal
            ' IndPero numbers the output rows consecutively across every date and series within
            ' one pass.
            Dim IndPero As Integer = 0
            Dim IndPos As Integer = 0
            Dim desterm As String
            Dim numver As Integer
            Dim TerRec As Decimal

            For a As Integer = 0 To IndiceFecha
                PriSerie = ""
                ' LV_Iva is rebuilt from Lista with this date's filter, and the series loop
                ' narrows it further.
                LV_Iva = zDatos.CrearTablaEdicion(Lista, "Fecha = " & zSQL.FechaMem(ListaFecha(a)), "Terminal")
                For b As Integer = 0 To IndiceSerie
                    ' numver counts the documents in the current date and series group. It is
                    ' written unchanged on every rate row of that group.
                    numver = 0
                    For Each FilaIva In CType(zDatos.CrearTablaEdicion(LV_Iva, "Serie = " & zSQL.Cadena(ListaSerie(b)), "Serie"), CapaDatos.DsDocumentos.Documentos_CabeceraDataTable).Select("Serie = " & zSQL.Cadena(ListaSerie(b)))
                        numver += 1
                        ' TerRec is overwritten on every row, so the terminal reported for a group
                        ' is the one on its last document.
                        TerRec = FilaIva.Terminal
                        ' Each of the five rate columns is accumulated only when its rate is
                        ' nonzero, so unused columns of a document leave the slots untouched.
                        If FilaIva.IVA1 <> 0 Then
                            IndPos = 0
                            ' A slot whose rate matches ends the search at once; otherwise IndPos
                            ' ends one past the last slot with a nonzero base. Example: slots 0
                            ' and 1 hold rates 21 and 10 with bases 100 and 50, and rate 4
                            ' arrives. Nothing matches, IndPos becomes 1 and then 2, so rate 4
                            ' goes into slot 2. A nonzero rate cannot match an unused slot because
                            ' unused rates are zero.
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA1 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA1
                            BaseImp(IndPos) += FilaIva.Base1
                            cuantia(IndPos) += FilaIva.Importe_IVA1
                        End If
                        ' Same slot search and accumulation for the second rate column, and the
                        ' third to fifth columns repeat it. A rate found in different columns of
                        ' different documents therefore still sums into one slot.
                        If FilaIva.IVA2 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA2 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA2
                            BaseImp(IndPos) += FilaIva.Base2
                            cuantia(IndPos) += FilaIva.Importe_IVA2
                        End If
                        If FilaIva.IVA3 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA3 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA3
                            BaseImp(IndPos) += FilaIva.Base3
                            cuantia(IndPos) += FilaIva.Importe_IVA3
                        End If
                        If FilaIva.IVA4 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA4 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA4
                            BaseImp(IndPos) += FilaIva.Base4
                            cuantia(IndPos) += FilaIva.Importe_IVA4
                        End If
                        If FilaIva.IVA5 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA5 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA5
                            BaseImp(IndPos) += FilaIva.Base5
                            cuantia(IndPos) += FilaIva.Importe_IVA5
                        End If
                        ' PriSerie keeps the first document number met in the group and
                        ' UltimaSerie the latest one, giving the group's number range.
                        If PriSerie = "" Then PriSerie = FilaIva.Numero_Documento
                        UltimaSerie = FilaIva.Numero_Documento
                    Next
                    ' Example: first 101 and last 115 give "101-115". A group with no documents
                    ' yields just "-", but it emits no rows.
                    PriSerie = PriSerie & "-" & UltimaSerie

                    ' Emits one General row per used slot in slot order, which is the order in
                    ' which rates were first met in the group. The value 1 marks rows from the
                    ' Tipo 6 pass.
                    For d As Integer = 0 To 99
                        If porcen(d) <> 0 Then
                            IndPero += 1
                            ' The description is always looked up for this group's TerRec, and the
                            ' lookup is repeated for each emitted row.
                            desterm = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TerRec)
                            L_General.AddGeneralRow(IndPero, ListaFecha(a), BaseImp(d), porcen(d), cuantia(d), TerRec, numver, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, PriSerie, desterm, ListaSerie(b), "", "", "", "", "", "", "")
                        End If
                    Next
                    ' Clearing the range strings here and all slots below keeps each date and
                    ' series group's totals apart from the previous group's.
                    PriSerie = ""
                    UltimaSerie = ""
                    ' inicializar vectores
                    For p As Integer = 0 To 99
                        porcen(p) = 0
                        BaseImp(p) = 0
                        cuantia(p) = 0
                    Next
                Next
            Next

            ' Second pass: the same filters with Tipo 1, loaded into the same Lista table.
            If ParametroSQL("Turno") = "'T'" Then
                Sql = "Tipo = 1 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                Sql = "Tipo = 1 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If
            Ta.FillMasivo(Lista, "*", "Documentos_Cabecera", Sql, "Fecha,Numero", False, True, "")

            ' The distinct date and series lists are rebuilt from the start for the Tipo 1
            ' documents, under the same ordering assumptions as the first pass.
            IndiceFecha = -1
            FechaAnterior = "01/01/1500"
            ListaFecha = Nothing
            For Each Doc In Lista
                If Doc.Fecha <> FechaAnterior Then
                    FechaAnterior = Doc.Fecha
                    IndiceFecha += 1
                    If IndiceFecha = 0 Then
                        ReDim ListaFecha(0)
                    Else
                        ReDim Preserve ListaFecha(IndiceFecha)
                    End If
                    ListaFecha(IndiceFecha) = FechaAnterior
                End If
            Next

            IndiceSerie = -1
            SerieAnterior = ""
            ListaSerie = Nothing
            For Each Doc In Lista.Select("", "Serie")
                If IndiceSerie = -1 OrElse Doc.Serie <> SerieAnterior Then
                    SerieAnterior = Doc.Serie
                    IndiceSerie += 1
                    If IndiceSerie = 0 Then
                        ReDim ListaSerie(0)
                    Else
                        ReDim Preserve ListaSerie(IndiceSerie)
                    End If
                    ListaSerie(IndiceSerie) = SerieAnterior
                End If
            Next


            UltimaSerie = ""
            PriSerie = ""

            ' Zeroes the slots and counters before the second pass. Resetting IndPero makes row
            ' numbering start at 1 again for the Tipo 1 rows.
            For c As Integer = 0 To 99
                porcen(c) = 0
                BaseImp(c) = 0
                cuantia(c) = 0
            Next
            IndPero = 0
            IndPos = 0
            desterm = ""
            numver = 0

            For a As Integer = 0 To IndiceFecha
                PriSerie = ""
                LV_Iva = zDatos.CrearTablaEdicion(Lista, "Fecha = " & zSQL.FechaMem(ListaFecha(a)), "Terminal")
                For b As Integer = 0 To IndiceSerie
                    numver = 0
                    For Each FilaIva In CType(zDatos.CrearTablaEdicion(LV_Iva, "Serie = " & zSQL.Cadena(ListaSerie(b)), "Serie"), CapaDatos.DsDocumentos.Documentos_CabeceraDataTable).Select("Serie = " & zSQL.Cadena(ListaSerie(b)))
                        numver += 1
                        TerRec = FilaIva.Terminal
                        If FilaIva.IVA1 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA1 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA1
                            BaseImp(IndPos) += FilaIva.Base1
                            cuantia(IndPos) += FilaIva.Importe_IVA1
                        End If
                        If FilaIva.IVA2 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA2 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA2
                            BaseImp(IndPos) += FilaIva.Base2
                            cuantia(IndPos) += FilaIva.Importe_IVA2
                        End If
                        If FilaIva.IVA3 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA3 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA3
                            BaseImp(IndPos) += FilaIva.Base3
                            cuantia(IndPos) += FilaIva.Importe_IVA3
                        End If
                        If FilaIva.IVA4 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA4 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA4
                            BaseImp(IndPos) += FilaIva.Base4
                            cuantia(IndPos) += FilaIva.Importe_IVA4
                        End If
                        If FilaIva.IVA5 <> 0 Then
                            IndPos = 0
                            For c As Integer = 0 To 99 ' buscar nivel de agrupación
                                If porcen(c) = FilaIva.IVA5 Then
                                    IndPos = c
                                    Exit For
                                Else
                                    If BaseImp(c) <> 0 Then IndPos = c + 1
                                End If
                            Next
                            porcen(IndPos) = FilaIva.IVA5
                            BaseImp(IndPos) += FilaIva.Base5
                            cuantia(IndPos) += FilaIva.Importe_IVA5
                        End If
                        If PriSerie = "" Then PriSerie = FilaIva.Numero_Documento
                        UltimaSerie = FilaIva.Numero_Documento
                    Next
                    PriSerie = PriSerie & "-" & UltimaSerie

                    For d As Integer = 0 To 99
                        If porcen(d) <> 0 Then
                            IndPero += 1
                            desterm = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TerRec)
                            ' Pass tag 2 tells these rows apart from the Tipo 6 rows, since
                            ' IndPero values repeat between the two passes.
                            L_General.AddGeneralRow(IndPero, ListaFecha(a), BaseImp(d), porcen(d), cuantia(d), TerRec, numver, 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, PriSerie, desterm, ListaSerie(b), "", "", "", "", "", "", "")
                        End If
                    Next
                    PriSerie = ""
                    UltimaSerie = ""
                    ' inicializar vectores
                    For p As Integer = 0 To 99
                        porcen(p) = 0
                        BaseImp(p) = 0
                        cuantia(p) = 0
                    Next
                Next
            Next
            ' Both passes end up in the single L_General table, which becomes the listing's data
            ' source after the title parameter is set.
            AsignarParametro("xTitulo", TituloListado, True)
            EnlazarListado(L_General)
        End Sub

    End Class

    ''' <summary>
    ''' Listado por dias de semana Version 2 con desglose de salones. Ambito restaurante
    ''' </summary>
    Public Class WeekdayOccupancyReport
        Inherits ParameterListing

        ''' <summary>
        ''' Filters headers by type, terminal, date, optional turn, salon range and Personal =
        ''' 'False'. It then keeps those opened within the hour window and records each one's
        ''' duration and diners, both per document and per weekday.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim Lista As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            Dim Cab As DsDocumentos.Documentos_CabeceraRow
            Dim L_dias As New CapaDatosProcesos.DsListadosEspeciales.DtEspecial21DataTable
            Dim sql As String
            ' Tipo 4 documents are excluded. As in the VAT report, the quoted 'T' turn value means
            ' all turns.
            If ParametroSQL("Turno") = "'T'" Then
                sql = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal") & " AND Personal = 'False'"
            Else
                sql = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Salon >= " & ParametroSQL("SalonInicial") & " AND Salon <= " & ParametroSQL("SalonFinal") & " AND Personal = 'False'"
            End If

            ' Hours of the day bounding the opening window. Both ends are whole inclusive hours,
            ' and a start greater than the end means the window wraps past midnight.
            Dim HoraInicial As Integer = ParametroInt("HoraInicial")
            Dim HoraFinal As Integer = ParametroInt("HoraFinal")

            ' No sort order is requested here; the order comes from the Select on Hora_Apertura
            ' below.
            Ta.FillMasivo(Lista, "*", "Documentos_Cabecera", sql, "", False, True, "")

            '******* PREPARAR TABLA DE CRUCE (para poder hacer sumatorios y dias que falten)
            Dim NumFilas As Decimal
            ' The weekday arrays are indexed 1 for Monday through 7 for Sunday, and index 0 is
            ' never used.
            Dim IndDias As Integer = -1
            Dim TotMinutos As Decimal
            Dim DiasTotMinutos(7) As Decimal
            Dim DiasPersonas(7) As Decimal
            Dim NomDia(7) As String
            Dim DiasNumDias(7) As Decimal
            Dim Tiempo As TimeSpan
            Dim Duracion As TimeSpan
            Dim t1 As Decimal


            ' Rows are visited by opening time, so NumFilas numbers the detail rows in that order.
            For Each Cab In Lista.Select("", "Hora_Apertura")
                Dim tengo As Boolean = False
                Dim HoraApertura As Integer = Cab.Hora_Apertura.Hour
                Dim Apertura As DateTime = Cab.Hora_Apertura
                Dim Cierre As DateTime = Cab.Hora_Cierre

                ' The non-wrapping window compares the hour only, so 12 to 15 keeps openings from
                ' 12:00 up to 15:59. Equal ends keep a single hour.
                If HoraInicial <= HoraFinal Then
                    If HoraApertura >= HoraInicial AndAlso HoraApertura <= HoraFinal Then
                        Duracion = Cab.Hora_Cierre.Subtract(Cab.Hora_Apertura)
                        tengo = True
                    End If
                Else
                    ' The range wraps midnight. Example: 20 to 2 keeps openings from 20:00 to
                    ' 23:59 and from 00:00 to 02:59, so both final hours are kept whole.
                    Dim miniApe, maxApe As DateTime
                    ' First part of the wrapped window: from HoraInicial:00 on the opening's own
                    ' day up to, but not including, the following midnight.
                    miniApe = New DateTime(Apertura.Year, Apertura.Month, Apertura.Day, HoraInicial, 0, 0)
                    maxApe = New DateTime(Apertura.Year, Apertura.Month, Apertura.Day, 0, 0, 0).AddDays(1)

                    If Apertura >= miniApe AndAlso Apertura < maxApe Then
                        Duracion = Cierre.Subtract(Apertura)
                        tengo = True
                    End If

                    ' Second part: from midnight of the opening's day up to the start of the hour
                    ' after HoraFinal.
                    miniApe = New DateTime(Apertura.Year, Apertura.Month, Apertura.Day, 0, 0, 0)
                    maxApe = New DateTime(Apertura.Year, Apertura.Month, Apertura.Day, HoraFinal, 0, 0).AddHours(1)
                    If Apertura >= miniApe AndAlso Apertura < maxApe Then
                        Duracion = Cierre.Subtract(Apertura)
                        tengo = True
                    End If
                End If

                If tengo Then
                    ' A closing time earlier than the opening is taken as the next day. Example:
                    ' opened 23:30 and closed 00:45 on the same date gives 00:45 plus one day, a
                    ' duration of 75 minutes.
                    If Cierre < Apertura Then Cierre = Cierre.AddDays(1)

                    Duracion = Cierre.Subtract(Apertura)
                    ' Tiempo is reset to zero after every kept row, so after this Add it equals
                    ' this document's duration alone.
                    Tiempo = Tiempo.Add(Duracion)
                    ' Formats the duration as hours plus two-digit minutes, with hours not capped
                    ' at 24. For example, 75 minutes gives "1:15" and 1500 minutes gives "25:00".
                    Dim sstotmin As String = Math.Floor(Tiempo.TotalHours)
                    Dim tttotmin As Decimal = Math.Floor(Tiempo.TotalHours)
                    Dim sstotmin2 As String = Tiempo.Minutes.ToString.Trim.PadLeft(2, "0"c)
                    t1 = Tiempo.Minutes
                    sstotmin = sstotmin & ":" & sstotmin2
                    ' Whole minutes of the duration with seconds dropped, so 75 minutes 40 seconds
                    ' becomes 75.
                    TotMinutos = Tiempo.TotalMinutes
                    TotMinutos = Decimal.Truncate(TotMinutos)

                    Dim DiaSemana As String = ""
                    NumFilas += 1
                    ' Every DayOfWeek value has a case. Each kept document therefore adds its
                    ' minutes, its diners and a count of one to exactly one weekday slot, and sets
                    ' that slot's name.
                    Select Case Cab.Fecha.DayOfWeek
                        Case DayOfWeek.Monday
                            DiaSemana = "Lunes"
                            DiasTotMinutos(1) += TotMinutos
                            DiasPersonas(1) += Cab.Comensales
                            NomDia(1) = DiaSemana
                            DiasNumDias(1) += 1
                        Case DayOfWeek.Tuesday
                            DiaSemana = "Martes"
                            DiasTotMinutos(2) += TotMinutos
                            DiasPersonas(2) += Cab.Comensales
                            NomDia(2) = DiaSemana
                            DiasNumDias(2) += 1
                        Case DayOfWeek.Wednesday
                            DiaSemana = "Miercoles"
                            DiasTotMinutos(3) += TotMinutos
                            DiasPersonas(3) += Cab.Comensales
                            NomDia(3) = DiaSemana
                            DiasNumDias(3) += 1
                        Case DayOfWeek.Thursday
                            DiaSemana = "Jueves"
                            DiasTotMinutos(4) += TotMinutos
                            DiasPersonas(4) += Cab.Comensales
                            NomDia(4) = DiaSemana
                            DiasNumDias(4) += 1
                        Case DayOfWeek.Friday
                            DiaSemana = "Viernes"
                            DiasTotMinutos(5) += TotMinutos
                            DiasPersonas(5) += Cab.Comensales
                            NomDia(5) = DiaSemana
                            DiasNumDias(5) += 1
                        Case DayOfWeek.Saturday
                            DiaSemana = "Sábado"
                            DiasTotMinutos(6) += TotMinutos
                            DiasPersonas(6) += Cab.Comensales
                            NomDia(6) = DiaSemana
                            DiasNumDias(6) += 1
                        Case DayOfWeek.Sunday
                            DiaSemana = "Domingo"
                            DiasTotMinutos(7) += TotMinutos
                            DiasPersonas(7) += Cab.Comensales
                            NomDia(7) = DiaSemana
                            DiasNumDias(7) += 1
                    End Select
                    ' Meter una fila al detalle del listado
                    L_dias.AddDtEspecial21Row(NumFilas, Cab.Fecha, Cab.Hora_Apertura, Cab.Hora_Cierre, Cab.Comensales, Cab.Numero_Documento, Cab.Mesa, sstotmin, TotMinutos, DiaSemana, 1)
                    Tiempo = Nothing
                End If
            Next

            '******* GENERAR TABLA DE TOTALES DIA DE LA SEMANA
            Dim L_TotDias As New CapaDatosProcesos.DsListadosEspeciales.DtEspecial21DataTable
            ' All seven weekdays are present in the totals even if a day had no documents. Such a
            ' day carries zero totals and a name left as Nothing.
            For i As Integer = 1 To 7
                ' Columns are reused with other meanings here. The sixth argument carries the day
                ' name, the ninth the total minutes and the last the day's document count, where
                ' detail rows carry 1. The date columns get zSQL.FechaMinima as filler.
                L_TotDias.AddDtEspecial21Row(i, zSQL.FechaMinima, zSQL.FechaMinima, zSQL.FechaMinima, DiasPersonas(i), NomDia(i), 0, "", DiasTotMinutos(i), "", DiasNumDias(i))
            Next


            ' Descriptions of the selected terminal and salon range ends are passed as report
            ' parameters, and situadoen1 is reused for each lookup.
            Dim situadoen1 As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            AsignarParametro("v1", TituloListado, True)
            AsignarParametro("DescTermIni", situadoen1, True)
            situadoen1 = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            AsignarParametro("DescTermFin", situadoen1, True)
            situadoen1 = SalonLookup.GetSalonName(ParametroDec("SalonInicial"))
            AsignarParametro("DescSalonIni", situadoen1, True)
            situadoen1 = SalonLookup.GetSalonName(ParametroDec("SalonFinal"))
            AsignarParametro("DescSalonFin", situadoen1, True)
            ' Detail rows feed the main listing and the weekday totals feed the xTotales
            ' sublisting.
            EnlazarListado(L_dias)
            EnlazarSublistado("xTotales", L_TotDias)
        End Sub
    End Class

#End Region

End Class
