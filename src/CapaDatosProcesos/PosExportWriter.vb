' Writes fixed-width text export files, one per terminal and per day that has data, from sales
' tables held in typed datasets. Each of the three routines walks every row of the terminal table,
' steps day by day from the start date to the end date inclusive, filters its source table by date
' and terminal, and names each file from a two-letter prefix, the date as yymmdd and the terminal
' code as a three-digit extension. The XP routine writes totals per time slot split by tax rate,
' the XT routine writes one day total per tax rate, and the XA routine writes one line per sold
' item. Files use Windows code page 1252, and the Progress event announces each file as it is
' started.
Imports CapaDatos.DsExportaciones
Imports CapaUtil
Imports System.IO

Public Class PosExportWriter
    ''' <summary>
    ''' Raised once per file, just before its records are written, with a message naming the file
    ''' type and the padded terminal code.
    ''' </summary>
    Public Event Progress As ProgressCallback

    Public Delegate Sub ProgressCallback(ByVal mensaje As String)

    ''' <summary>
    ''' Writes the XP files: for each terminal and day, the day's rows are sorted by hour and
    ''' minutes and grouped while consecutive rows share the same Hora and Minutos. Each group sums
    ''' its tickets, diners and, per tax rate, its base and tax. When the next row's hour or minutes
    ''' differ, the group is flushed as one record per tax rate with a nonzero base and the sums are
    ''' cleared.
    ''' </summary>
    Private Sub GeneraFicheroXP(ByVal dtTerm0 As DataTable, ByVal dFechaI0 As Date, _
       ByVal dFechaF0 As Date, ByVal dtAreasVtasHoras As DtDocHorasDataTable, _
       ByVal nomFich As String, slash As String)
        Dim flujo As Stream
        Dim srImpre As StreamWriter
        Dim codigoTerm0 As Decimal = 0
        Dim fechaGrab As Date
        Dim expresion As String = ""
        Dim dtAreasVtasHoras_filtrado As New DtDocHorasDataTable
        Dim filaHora As DtDocHorasRow
        Dim Año As String = ""
        Dim mes As String = ""
        Dim dia As String = ""
        Dim nomTerm As String = ""
        ' Only slots 1 to 5 are used, each holding one field of the record being written.
        Dim arrayLinea() As String = New String(6) {}
        Dim nombreFich As String = ""
        Dim valorAux As Decimal
        ' Hour and minutes of the group being accumulated; -1 means no row has been read yet,
        ' which keeps the first row from flushing an empty group.
        Dim cambioHora As Decimal = -1
        Dim cambioMinutos As Decimal = -1
        ' Per-rate accumulators indexed by the rate value itself, so a rate of 21 accumulates in
        ' slot 21; a rate outside 0 to 99 raises an index error.
        Dim aImpo(99) As Decimal
        Dim aTipo(99) As Decimal
        Dim aBase(99) As Decimal
        Dim i As Integer
        Dim acumComensales As Decimal = 0
        Dim acumTickets As Decimal = 0
        Dim grabado As Boolean = False
        Dim aAux As Decimal = 0

        For Each fila As DataRow In dtTerm0.Rows
            ' Codigo is read as text and converted implicitly to Decimal, so a non-numeric
            ' terminal code throws here.
            codigoTerm0 = fila.Item("Codigo").ToString
            fechaGrab = dFechaI0
            aAux = 0
            ' Inclusive day loop: when start and end fall on the same day, exactly one day is
            ' processed.
            Do Until fechaGrab > dFechaF0
                ' Condition selecting this day and terminal, with the date rendered by
                ' zSQL.FechaMem; the filtered rows are the only data used for this file.
                expresion = "Fecha = " & zSQL.FechaMem(fechaGrab) & _
                    " AND Terminal = " & codigoTerm0.ToString
                dtAreasVtasHoras_filtrado = _
                   zDatos.CrearTablaEdicion(dtAreasVtasHoras, expresion, "Hora")
                ' A day without rows for this terminal produces no file at all.
                If dtAreasVtasHoras_filtrado.Rows.Count > 0 Then
                    ' A four-digit year keeps its last two digits, and month and day are zero
                    ' padded, so the name part is always yymmdd.
                    Año = fechaGrab.Year.ToString.Substring(2, 2)
                    mes = fechaGrab.Month.ToString
                    mes = mes.PadLeft(2, "0")
                    dia = fechaGrab.Day.ToString
                    dia = dia.PadLeft(2, "0")
                    nomTerm = codigoTerm0.ToString
                    ' Terminal code 7 becomes extension 007; codes of four or more digits are not
                    ' shortened.
                    nomTerm = nomTerm.PadLeft(3, "0")
                    ' When slash is a backslash the name is appended to nomFich directly; for any
                    ' other value a backslash is inserted between folder and name.
                    If slash = "\" Then
                        nombreFich = nomFich.Trim & "XP" & Año & mes & dia & "." & nomTerm
                    Else
                        nombreFich = nomFich.Trim & "\" & "XP" & Año & mes & dia & "." & nomTerm

                    End If

                    ' Any earlier export with the same name is removed, so rerunning a date range
                    ' replaces files instead of adding to them.
                    If My.Computer.FileSystem.FileExists(nombreFich) Then
                        My.Computer.FileSystem.DeleteFile(nombreFich)
                    End If

                    flujo = New FileStream(nombreFich, FileMode.Create)
                    srImpre = New StreamWriter(flujo, System.Text.Encoding.GetEncoding(1252))

                    'Damos valores a los registros a grabar

                    RaiseEvent Progress( _
                          "Grabando Fichero XP del terminal " & nomTerm)

                    ' DataTable.Select with the sort Hora,Minutos places all rows of one time slot
                    ' next to each other, which the change detection below relies on.
                    For Each filaHora In _
                        dtAreasVtasHoras_filtrado.Select("", "Hora,Minutos")

                        ' A group is closed when either hour or minutes differ from the previous
                        ' row; a change of minutes alone counts, so rows at 14:10 and 14:20 become
                        ' two groups, both stamped 1400.
                        If (filaHora.Hora <> cambioHora AndAlso cambioHora <> -1) Or _
                            (filaHora.Minutos <> cambioMinutos AndAlso cambioMinutos <> -1) Then
                            'Imprimimos línea si ha habido cambio de hora
                            grabado = False
                            ' One record per tax slot with a nonzero base, in ascending rate
                            ' order; a slot with tax but a zero base is skipped.
                            For i = 0 To 99
                                If aBase(i) <> 0 Then
                                    ' Only the first record of a group carries the ticket and
                                    ' diner counts; records for further rates write zeros so that
                                    ' summing the file does not count them twice.
                                    If grabado = False Then

                                        ' Record layout: hour 2, half hour 2, tickets 4, diners 4,
                                        ' amount 15, rate 5, then CRLF.
                                        arrayLinea(1) = cambioHora.ToString.PadLeft(2, "0")
                                        srImpre.Write(arrayLinea(1))
                                        ' Minutes are reduced to the half hour: 0 to 29 gives 00
                                        ' and 30 or more gives 30, so 14:45 is written as 1430.
                                        If cambioMinutos < 30 Then
                                            arrayLinea(2) = "00"
                                        Else
                                            arrayLinea(2) = "30"
                                        End If
                                        srImpre.Write(arrayLinea(2))
                                        arrayLinea(3) = acumTickets.ToString.PadLeft(4, "0")
                                        srImpre.Write(arrayLinea(3))
                                        arrayLinea(5) = acumComensales.ToString.PadLeft(4, "0")
                                        srImpre.Write(arrayLinea(5))
                                        ' The amount written is base plus tax, the gross for this
                                        ' rate.
                                        aAux = aBase(i) + aImpo(i)
                                        ' Negative amounts are formatted from their absolute
                                        ' value, padded to 14 and prefixed with a minus, so the
                                        ' field stays 15 wide while the value fits; if
                                        ' bDecPrecioParaTotal returns 12,50, a positive amount
                                        ' becomes 000000000012,50 and a negative one
                                        ' -00000000012,50.
                                        If aAux < 0 Then
                                            valorAux = aAux * (-1)
                                            arrayLinea(4) = zDecimales.bDecPrecioParaTotal(valorAux)
                                            arrayLinea(4) = arrayLinea(4).PadLeft(14, "0")
                                            arrayLinea(4) = "-" & arrayLinea(4)
                                        Else
                                            arrayLinea(4) = zDecimales.bDecPrecioParaTotal(aAux)
                                            arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                                        End If
                                        srImpre.Write(arrayLinea(4))
                                        ' The rate comes from aTipo, which holds the same value as
                                        ' the slot index; slot 5 of arrayLinea is reused after
                                        ' holding the diners.
                                        arrayLinea(5) = aTipo(i).ToString.PadLeft(5, "0")
                                        srImpre.Write(arrayLinea(5) & vbCrLf)

                                        grabado = True
                                    Else
                                        arrayLinea(1) = cambioHora.ToString.PadLeft(2, "0")
                                        srImpre.Write(arrayLinea(1))
                                        If cambioMinutos < 30 Then
                                            arrayLinea(2) = "00"
                                        Else
                                            arrayLinea(2) = "30"
                                        End If
                                        srImpre.Write(arrayLinea(2))
                                        arrayLinea(3) = "0000"
                                        srImpre.Write(arrayLinea(3))
                                        arrayLinea(5) = "0000"
                                        srImpre.Write(arrayLinea(5))
                                        aAux = aBase(i) + aImpo(i)
                                        If aAux < 0 Then
                                            valorAux = aAux * (-1)
                                            arrayLinea(4) = zDecimales.bDecPrecioParaTotal(valorAux)
                                            arrayLinea(4) = arrayLinea(4).PadLeft(14, "0")
                                            arrayLinea(4) = "-" & arrayLinea(4)
                                        Else
                                            arrayLinea(4) = zDecimales.bDecPrecioParaTotal(aAux)
                                            arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                                        End If
                                        srImpre.Write(arrayLinea(4))
                                        arrayLinea(5) = aTipo(i).ToString.PadLeft(5, "0")
                                        srImpre.Write(arrayLinea(5) & vbCrLf)
                                    End If
                                End If
                            Next i
                            ' Clearing slots and counters starts the next group from zero; without
                            ' it, amounts would carry into the following time slot.
                            For i = 0 To 99
                                aBase(i) = 0
                                aTipo(i) = 0
                                aImpo(i) = 0
                            Next
                            acumComensales = 0
                            acumTickets = 0
                        End If

                        ' The current row opens or continues the group, whether or not a group was
                        ' just flushed.
                        cambioHora = filaHora.Hora
                        cambioMinutos = filaHora.Minutos

                        acumComensales = acumComensales + filaHora.Comensales
                        acumTickets = acumTickets + filaHora.NumTickets

                        ' Each of the five base and tax pairs is added under its own rate slot;
                        ' pairs with a zero base are ignored, and two pairs with the same rate add
                        ' into one slot.
                        If filaHora.Base1 <> 0 Then
                            aBase(filaHora.IVA1) += filaHora.Base1
                            aImpo(filaHora.IVA1) += filaHora.ImpIva1
                            aTipo(filaHora.IVA1) = filaHora.IVA1
                        End If

                        If filaHora.Base2 <> 0 Then
                            aBase(filaHora.IVA2) += filaHora.Base2
                            aImpo(filaHora.IVA2) += filaHora.ImpIva2
                            aTipo(filaHora.IVA2) = filaHora.IVA2
                        End If

                        If filaHora.Base3 <> 0 Then
                            aBase(filaHora.IVA3) += filaHora.Base3
                            aImpo(filaHora.IVA3) += filaHora.ImpIva3
                            aTipo(filaHora.IVA3) = filaHora.IVA3
                        End If

                        If filaHora.Base4 <> 0 Then
                            aBase(filaHora.IVA4) += filaHora.Base4
                            aImpo(filaHora.IVA4) += filaHora.ImpIva4
                            aTipo(filaHora.IVA4) = filaHora.IVA4
                        End If

                        If filaHora.Base5 <> 0 Then
                            aBase(filaHora.IVA5) += filaHora.Base5
                            aImpo(filaHora.IVA5) += filaHora.ImpIva5
                            aTipo(filaHora.IVA5) = filaHora.IVA5
                        End If

                    Next

                    'Imprimimos última línea
                    If cambioHora <> -1 AndAlso cambioMinutos <> -1 Then
                        ' The last open group is never closed by a change inside the loop, so it
                        ' is written here with the same rules; the guard skips it only while
                        ' cambioHora and cambioMinutos are still -1.
                        grabado = False
                        For i = 0 To 99
                            If aBase(i) <> 0 Then
                                If grabado = False Then

                                    arrayLinea(1) = cambioHora.ToString.PadLeft(2, "0")
                                    srImpre.Write(arrayLinea(1))
                                    If cambioMinutos < 30 Then
                                        arrayLinea(2) = "00"
                                    Else
                                        arrayLinea(2) = "30"
                                    End If
                                    srImpre.Write(arrayLinea(2))
                                    arrayLinea(3) = acumTickets.ToString.PadLeft(4, "0")
                                    srImpre.Write(arrayLinea(3))
                                    arrayLinea(5) = acumComensales.ToString.PadLeft(4, "0")
                                    srImpre.Write(arrayLinea(5))
                                    aAux = aBase(i) + aImpo(i)
                                    If aAux < 0 Then
                                        valorAux = aAux * (-1)
                                        arrayLinea(4) = zDecimales.bDecPrecioParaTotal(valorAux)
                                        arrayLinea(4) = arrayLinea(4).PadLeft(14, "0")
                                        arrayLinea(4) = "-" & arrayLinea(4)
                                    Else
                                        arrayLinea(4) = zDecimales.bDecPrecioParaTotal(aAux)
                                        arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                                    End If
                                    srImpre.Write(arrayLinea(4))
                                    arrayLinea(5) = aTipo(i).ToString.PadLeft(5, "0")
                                    srImpre.Write(arrayLinea(5) & vbCrLf)

                                    grabado = True
                                Else
                                    arrayLinea(1) = cambioHora.ToString.PadLeft(2, "0")
                                    srImpre.Write(arrayLinea(1))
                                    If cambioMinutos < 30 Then
                                        arrayLinea(2) = "00"
                                    Else
                                        arrayLinea(2) = "30"
                                    End If
                                    srImpre.Write(arrayLinea(2))
                                    arrayLinea(3) = "0000"
                                    srImpre.Write(arrayLinea(3))
                                    arrayLinea(5) = "0000"
                                    srImpre.Write(arrayLinea(5))
                                    aAux = aBase(i) + aImpo(i)
                                    If aAux < 0 Then
                                        valorAux = aAux * (-1)
                                        arrayLinea(4) = zDecimales.bDecPrecioParaTotal(valorAux)
                                        arrayLinea(4) = arrayLinea(4).PadLeft(14, "0")
                                        arrayLinea(4) = "-" & arrayLinea(4)
                                    Else
                                        arrayLinea(4) = zDecimales.bDecPrecioParaTotal(aAux)
                                        arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                                    End If
                                    srImpre.Write(arrayLinea(4))
                                    arrayLinea(5) = aTipo(i).ToString.PadLeft(5, "0")
                                    srImpre.Write(arrayLinea(5) & vbCrLf)
                                End If
                            End If
                        Next i
                        ' Cleared here as well, so the next day or terminal starts with empty
                        ' sums.
                        For i = 0 To 99
                            aBase(i) = 0
                            aTipo(i) = 0
                            aImpo(i) = 0
                        Next
                        acumComensales = 0
                        acumTickets = 0
                    End If

                    ' An empty line follows the last record; closing the writer flushes the
                    ' buffered text before the stream is closed.
                    srImpre.WriteLine()
                    srImpre.Close()
                    flujo.Close()
                    flujo.Dispose()
                End If
                fechaGrab = fechaGrab.AddDays(1)
            Loop
        Next
    End Sub

    ''' <summary>
    ''' Writes the XT files: for each terminal and day, every document of the day is added into
    ''' per-rate sums of base and tax plus total tickets and diners, without any split by time. One
    ''' record per rate with a nonzero base is then written, the counts carried only on the first.
    ''' </summary>
    Private Sub GeneraFicheroXT(ByVal dtTerm0 As DataTable, ByVal dFechaI0 As Date, _
       ByVal dFechaF0 As Date, ByVal dtAreasVtas As DtDocumentosDataTable, _
       ByVal nomFich As String, slash As String)
        Dim flujo As Stream
        Dim srImpre As StreamWriter
        Dim codigoTerm0 As Decimal = 0
        Dim fechaGrab As Date
        Dim expresion As String = ""
        Dim dtAreasVtas_filtrado As New DtDocumentosDataTable
        Dim filaAreasVtas As DtDocumentosRow
        Dim Año As String = ""
        Dim mes As String = ""
        Dim dia As String = ""
        Dim nomTerm As String = ""
        Dim arrayLinea() As String = New String(5) {}
        Dim nombreFich As String = ""
        Dim valorAux As Decimal
        ' Indexed by the tax rate, as in the XP routine; a rate outside 0 to 99 raises an index
        ' error.
        Dim aBases(99) As Decimal
        Dim aTipos(99) As Decimal
        Dim aImpos(99) As Decimal
        Dim i As Integer = 0
        Dim acumComens As Decimal = 0
        Dim acumTickets As Decimal = 0
        Dim grabado As Boolean = False
        Dim aAux As Decimal = 0

        For Each fila As DataRow In dtTerm0.Rows
            codigoTerm0 = fila.Item("Codigo").ToString
            fechaGrab = dFechaI0
            Do Until fechaGrab > dFechaF0
                expresion = "Fecha = " & zSQL.FechaMem(fechaGrab) & _
                " AND Terminal = " & codigoTerm0.ToString
                ' No sort column is given; order does not affect the output because only sums are
                ' written.
                dtAreasVtas_filtrado = _
                   zDatos.CrearTablaEdicion(dtAreasVtas, expresion, "")

                If dtAreasVtas_filtrado.Rows.Count > 0 Then

                    Año = fechaGrab.Year.ToString.Substring(2, 2)
                    mes = fechaGrab.Month.ToString
                    mes = mes.PadLeft(2, "0")
                    dia = fechaGrab.Day.ToString
                    dia = dia.PadLeft(2, "0")
                    nomTerm = codigoTerm0.ToString
                    nomTerm = nomTerm.PadLeft(3, "0")

                    ' Same naming rule as the XP routine, with the prefix XT.
                    If slash = "\" Then
                        nombreFich = nomFich.Trim & "XT" & Año & mes & dia & "." & nomTerm
                    Else
                        nombreFich = nomFich.Trim & "\" & "XT" & Año & mes & dia & "." & nomTerm

                    End If

                    If My.Computer.FileSystem.FileExists(nombreFich) Then
                        My.Computer.FileSystem.DeleteFile(nombreFich)
                    End If

                    flujo = New FileStream(nombreFich, FileMode.Create)
                    srImpre = New StreamWriter(flujo, System.Text.Encoding.GetEncoding(1252))

                    'Damos valores a los registros a grabar
                    RaiseEvent Progress( _
                          "Grabando Fichero XT del terminal " & nomTerm)

                    ' Each document adds its five base and tax pairs under their rates, skipping
                    ' zero bases, and adds its tickets and diners to the day totals.
                    For Each filaAreasVtas In dtAreasVtas_filtrado

                        If filaAreasVtas.Base1 <> 0 Then
                            aBases(filaAreasVtas.IVA1) += filaAreasVtas.Base1
                            aImpos(filaAreasVtas.IVA1) += filaAreasVtas.ImpIva1
                            aTipos(filaAreasVtas.IVA1) = filaAreasVtas.IVA1
                        End If
                        If filaAreasVtas.Base2 <> 0 Then
                            aBases(filaAreasVtas.IVA2) += filaAreasVtas.Base2
                            aImpos(filaAreasVtas.IVA2) += filaAreasVtas.ImpIva2
                            aTipos(filaAreasVtas.IVA2) = filaAreasVtas.IVA2
                        End If
                        If filaAreasVtas.Base3 <> 0 Then
                            aBases(filaAreasVtas.IVA3) += filaAreasVtas.Base3
                            aImpos(filaAreasVtas.IVA3) += filaAreasVtas.ImpIva3
                            aTipos(filaAreasVtas.IVA3) = filaAreasVtas.IVA3
                        End If
                        If filaAreasVtas.Base4 <> 0 Then
                            aBases(filaAreasVtas.IVA4) += filaAreasVtas.Base4
                            aImpos(filaAreasVtas.IVA4) += filaAreasVtas.ImpIva4
                            aTipos(filaAreasVtas.IVA4) = filaAreasVtas.IVA4
                        End If
                        If filaAreasVtas.Base5 <> 0 Then
                            aBases(filaAreasVtas.IVA5) += filaAreasVtas.Base5
                            aImpos(filaAreasVtas.IVA5) += filaAreasVtas.ImpIva5
                            aTipos(filaAreasVtas.IVA5) = filaAreasVtas.IVA5
                        End If

                        acumTickets += filaAreasVtas.NumTickets
                        acumComens += filaAreasVtas.TotComensales
                    Next filaAreasVtas

                    grabado = False
                    ' Record layout: the fixed text 026, tickets 4, diners 4, amount 15, rate 5,
                    ' then CRLF.
                    For i = 0 To 99
                        If aBases(i) <> 0 Then
                            arrayLinea(1) = "026"
                            srImpre.Write(arrayLinea(1))
                            ' The day's tickets and diners appear on the first record only; later
                            ' rate records carry 0000 so the totals are not repeated.
                            If grabado = False Then
                                arrayLinea(2) = acumTickets.ToString.PadLeft(4, "0")
                                srImpre.Write(arrayLinea(2))
                                arrayLinea(3) = acumComens.ToString.PadLeft(4, "0")
                                srImpre.Write(arrayLinea(3))
                                grabado = True
                            Else
                                arrayLinea(2) = "0000"
                                srImpre.Write(arrayLinea(2))
                                arrayLinea(3) = "0000"
                                srImpre.Write(arrayLinea(3))

                            End If

                            ' Gross amount, base plus tax, with negatives written as a minus sign
                            ' followed by 14 padded characters, as in the XP routine.
                            aAux = aBases(i) + aImpos(i)
                            If aAux < 0 Then
                                valorAux = aAux * (-1)
                                arrayLinea(4) = zDecimales.bDecPrecioParaTotal(valorAux)
                                arrayLinea(4) = arrayLinea(4).PadLeft(14, "0")
                                arrayLinea(4) = "-" & arrayLinea(4)
                            Else
                                arrayLinea(4) = zDecimales.bDecPrecioParaTotal(aAux)
                                arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                            End If

                            srImpre.Write(arrayLinea(4))
                            arrayLinea(5) = aTipos(i).ToString.PadLeft(5, "0")
                            srImpre.Write(arrayLinea(5) & vbCrLf)

                        End If
                    Next i

                    srImpre.WriteLine()
                    srImpre.Close()
                    flujo.Close()
                    flujo.Dispose()

                End If
                ' The day advances here, and the sums below are cleared after every day, including
                ' days that wrote no file, so one day's documents never reach the next.
                fechaGrab = fechaGrab.AddDays(1)

                'Limpiamos Variables de impositivos

                For i = 0 To 99
                    aBases(i) = 0
                    aTipos(i) = 0
                    aImpos(i) = 0
                Next

                acumComens = 0
                acumTickets = 0
            Loop
            'Limpiamos Variables de impositivos

            For i = 0 To 99
                ' Cleared again after a terminal's last day, before the next terminal starts.
                aBases(i) = 0
                aTipos(i) = 0
                aImpos(i) = 0
            Next

            acumComens = 0
            acumTickets = 0
        Next
    End Sub

    ''' <summary>
    ''' Writes the XA files: one record per sales line of the day and terminal, sorted by PLU, first
    ''' the lines of dtVentas and then those of dtVentasInvi_Pers. Record layout: PLU 18, type 1,
    ''' quantity 13, amount 15, tax percent 5, then CRLF.
    ''' </summary>
    Private Sub GeneraFicheroXA(ByVal dtTerm0 As DataTable, ByVal dFechaI0 As Date, _
       ByVal dFechaF0 As Date, ByVal dtVentas As DtLineasDocumentosDataTable, _
       ByVal dtVentasInvi_Pers As DtLineasDocumentosDataTable, _
       ByVal nomFich As String, slash As String)
        Dim codigoTerm0 As Decimal = 0
        Dim fechaGrab As Date
        Dim expresion As String = ""
        Dim valorAux As Decimal
        Dim dtVentas_filtrado As New DtLineasDocumentosDataTable
        Dim dtVentas2_filtrado As New DtLineasDocumentosDataTable
        Dim Año As String = ""
        Dim mes As String = ""
        Dim dia As String = ""
        Dim nomTerm As String = ""
        Dim arrayLinea() As String = New String(5) {}
        Dim nombreFich As String = ""
        Dim srImpre As StreamWriter
        Dim flujo As Stream

        For Each filaTerminal As DataRow In dtTerm0.Rows
            codigoTerm0 = filaTerminal.Item("Codigo").ToString
            fechaGrab = dFechaI0
            Do Until fechaGrab > dFechaF0
                expresion = "Fecha = " & zSQL.FechaMem(fechaGrab) & _
               " AND Terminal = " & codigoTerm0.ToString
                dtVentas_filtrado = zDatos.CrearTablaEdicion(dtVentas, expresion, "PLU")
                ' Both tables are filtered with the same date and terminal condition and the same
                ' PLU sort.
                dtVentas2_filtrado = zDatos.CrearTablaEdicion(dtVentasInvi_Pers, expresion, "PLU")
                ' The file depends only on dtVentas having rows for the day; lines of
                ' dtVentasInvi_Pers on a day without any dtVentas line are not written.
                If dtVentas_filtrado.Rows.Count > 0 Then

                    Año = fechaGrab.Year.ToString.Substring(2, 2)
                    mes = fechaGrab.Month.ToString
                    mes = mes.PadLeft(2, "0")
                    dia = fechaGrab.Day.ToString
                    dia = dia.PadLeft(2, "0")
                    nomTerm = codigoTerm0.ToString
                    nomTerm = nomTerm.PadLeft(3, "0")
                    If slash = "\" Then
                        nombreFich = nomFich.Trim & "XA" & Año & mes & dia & "." & nomTerm
                    Else
                        nombreFich = nomFich.Trim & "\" & "XA" & Año & mes & dia & "." & nomTerm

                    End If

                    If My.Computer.FileSystem.FileExists(nombreFich) Then
                        My.Computer.FileSystem.DeleteFile(nombreFich)
                    End If


                    flujo = New FileStream(nombreFich, FileMode.Create)
                    srImpre = New StreamWriter(flujo, System.Text.Encoding.GetEncoding(1252))

                    'Damos valores a los registros a grabar
                    RaiseEvent Progress( _
                           "Grabando Fichero XA del terminal " & nomTerm)

                    For Each filaVentas As DtLineasDocumentosRow In dtVentas_filtrado
                        arrayLinea(1) = filaVentas.PLU.ToString.PadLeft(18, "0")
                        srImpre.Write(arrayLinea(1))
                        ' Type code: 1 by default, 6 for an invitation or a zero total, and 5 for
                        ' Personal lines; the Personal check comes last, so a line flagged both
                        ' Invitacion and Personal is written as 5.
                        arrayLinea(2) = "1"
                        If filaVentas.Invitacion = True Or filaVentas.Total = 0 Then
                            arrayLinea(2) = "6"
                        End If
                        If filaVentas.Personal = True Then
                            arrayLinea(2) = "5"
                        End If
                        srImpre.Write(arrayLinea(2))
                        ' Quantity uses the same sign handling as amounts in a 13-wide field:
                        ' negatives become a minus followed by 12 padded characters.
                        If filaVentas.Unid < 0 Then
                            valorAux = filaVentas.Unid * (-1)
                            arrayLinea(3) = zDecimales.bDecPrecioParaTotal(valorAux)
                            arrayLinea(3) = arrayLinea(3).PadLeft(12, "0")
                            arrayLinea(3) = "-" & arrayLinea(3)
                        Else
                            arrayLinea(3) = zDecimales.bDecPrecioParaTotal(filaVentas.Unid)
                            arrayLinea(3) = arrayLinea(3).PadLeft(13, "0")
                        End If

                        srImpre.Write(arrayLinea(3))
                        ' Invitation and Personal lines get a zero amount whatever their Total;
                        ' 0,00 padded to 15 gives 000000000000,00.
                        If filaVentas.Invitacion = True Or filaVentas.Personal = True Then
                            arrayLinea(4) = "0,00"
                            arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                        Else
                            If filaVentas.Total < 0 Then
                                valorAux = filaVentas.Total * (-1)
                                arrayLinea(4) = zDecimales.bDecPrecioParaTotal(valorAux)
                                arrayLinea(4) = arrayLinea(4).PadLeft(14, "0")
                                arrayLinea(4) = "-" & arrayLinea(4)
                            Else
                                arrayLinea(4) = zDecimales.bDecPrecioParaTotal(filaVentas.Total)
                                arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")
                            End If
                        End If

                        srImpre.Write(arrayLinea(4))
                        ' Here the tax rate is formatted by bDecPorcentaje and left padded to 5,
                        ' not used as an index.
                        arrayLinea(5) = zDecimales.bDecPorcentaje(filaVentas.IVA)
                        arrayLinea(5) = arrayLinea(5).PadLeft(5, "0")
                        srImpre.Write(arrayLinea(5) & vbCrLf)

                    Next filaVentas

                    ' Every line from the second table is written with type 4 and a zero amount,
                    ' keeping its own quantity and tax rate.
                    For Each filaInvi_Pers As DtLineasDocumentosRow In dtVentas2_filtrado
                        arrayLinea(1) = filaInvi_Pers.PLU.ToString.PadLeft(18, "0")
                        srImpre.Write(arrayLinea(1))

                        arrayLinea(2) = "4"
                        srImpre.Write(arrayLinea(2))
                        If filaInvi_Pers.Unid < 0 Then
                            valorAux = filaInvi_Pers.Unid * (-1)
                            arrayLinea(3) = zDecimales.bDecPrecioParaTotal(valorAux)
                            arrayLinea(3) = arrayLinea(3).PadLeft(12, "0")
                            arrayLinea(3) = "-" & arrayLinea(3)
                        Else
                            arrayLinea(3) = zDecimales.bDecPrecioParaTotal(filaInvi_Pers.Unid)
                            arrayLinea(3) = arrayLinea(3).PadLeft(13, "0")
                        End If
                        srImpre.Write(arrayLinea(3))
                        arrayLinea(4) = "0,00"
                        arrayLinea(4) = arrayLinea(4).PadLeft(15, "0")

                        srImpre.Write(arrayLinea(4))
                        arrayLinea(5) = zDecimales.bDecPorcentaje(filaInvi_Pers.IVA)
                        arrayLinea(5) = arrayLinea(5).PadLeft(5, "0")
                        srImpre.Write(arrayLinea(5) & vbCrLf)

                    Next filaInvi_Pers

                    ' Trailing empty line, then the writer and stream are closed as in the other
                    ' routines.
                    srImpre.WriteLine()
                    srImpre.Close()
                    flujo.Close()
                    flujo.Dispose()
                End If
                ' Next day; the loop ends once the date passes dFechaF0.
                fechaGrab = fechaGrab.AddDays(1)
            Loop

        Next
    End Sub

End Class
