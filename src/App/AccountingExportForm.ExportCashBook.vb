' Turns one terminal's cash-box movements and customer sub-lines for a date range into
' double-entry journal lines, in three passes: ordinary cash lines with concept numbers below 100,
' tip lines with concept 112, and sub-lines linked to a customer. Each movement gets its own entry
' number, counted upward from 70000 across all passes. Each entry pairs a concept or customer
' account with the account configured for the line's payment form, plus an optional
' bank-commission pair. SuppressBoundaryNotes picks the output route: when off, lines go through
' WriteJournalEntry with D/H markers between two boundary notes; when on, WriteLinesEnabled and
' WriteRecordsEnabled independently choose text lines with account records, or
' EntryLine/EntrySummary objects. Each distinct date that produced entries is collected, and those
' dates are marked exported for the terminal only after every pass has finished.
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class AccountingExportForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Exportacion supplies only the department and project stamped on every line. The date bounds
    ''' feed both the SQL filters and the boundary-note text. Entry numbering, the date list and the
    ''' commission state are all locals, so every call starts numbering afresh at 70001.
    ''' </summary>
    Private Sub ExportCashBook(ByVal Terminal_Caja As Decimal, ByVal FechaDesde As Date, ByVal Fechahasta As Date, ByVal Exportacion As JournalEntryMaintenance)
        ' Both typed tables are filled by zTa below. DtLineas is used for the cash pass and again
        ' for the tip pass.
        Dim DtLineas As New DsCaja.Caja_LineasDataTable
        Dim DtSubLineas As New DsCaja.Caja_SubLineasDataTable
        Dim Linea As DsCaja.Caja_LineasRow
        Dim SubLinea As DsCaja.Caja_SubLineasRow

        Dim zTa As New zTableAdapter

        ' Running entry number shared by all three passes. It is incremented before each movement
        ' is written, so the debit, credit and any commission lines of one movement share the same
        ' number.
        Dim Num_Apunte As Decimal
        Dim Concepto, Importe As String
        Dim Concepto_PGC As String
        Dim ConceptoCaja As DsConfigPGC.Config_PGC_ConceptosCajaRow
        Dim Concepto_PGC_Desc As String
        Dim FPC As DsConfigPGC.Config_PGC_FormasPagoRow

        Dim Concepto_PGC_Cobros As String = ""

        Dim Num_Apunte_Str As String

        Dim PrCliente As DsSeriesTpv.SeriesTpvRow

        Dim Concepto_PGC_SerieTpv As String
        Dim Concepto_Comision As String
        Dim Aplica_Comision_Bancaria As Boolean = False
        Dim Porc_Comision_Bancaria As Decimal
        Dim Importe_Comision_Bancaria As Decimal

        ' Indexes 1 to 5 hold the customer's NIF, composed address, town, province and postal
        ' code; index 0 is never used. Every customer branch below sets all five, so no data
        ' carries over from a previous sub-line.
        Dim DatosCliente(5) As String

        Dim Actualizado As Boolean = False

        Dim Departamento As String = ""
        Dim Proyecto As String = ""
        Dim i As Integer = 0

        ' Loop index reused by every date search and by the final marking loop.
        Dim SegundoContador As Integer = 0

        Dim Fecha_Desd, Fecha_Hast, Fecha_Desc As String

        ' Distinct entry dates. The highest filled index is always Contador_Alerta, which is
        ' declared below.
        Dim Arr_Fechas(0) As Date

        Dim CuentaGeneralClientes As String
        Dim TextoAsiento As String
        Dim NumDocDesc_SubCuenta, TextoDocumento As String
        Dim Importe_Str As String
        Dim FormaPago_SubLinea As Decimal

        ' Single-digit day and month are not zero-padded, so day 5 of month 3 starts as "5/3/".
        ' These strings only feed the boundary-note text.
        Fecha_Desd = FechaDesde.Day & "/" & FechaDesde.Month & "/" & FechaDesde.Year
        Fecha_Hast = Fechahasta.Day & "/" & Fechahasta.Month & "/" & Fechahasta.Year

        ' Index 0 is seeded with FechaMinima, so the date search always has one element to scan
        ' and the first real date lands at index 1.
        Arr_Fechas(0) = CapaUtil.zSQL.FechaMinima

        ' Count of real dates collected so far; it starts at 0 because index 0 holds only the
        ' seed.
        Dim Contador_Alerta As Integer = 0

        ' The opening note is written only in the WriteJournalEntry mode. The closing note near
        ' the end uses the same condition, so the two notes always appear together.
        If Not SuppressBoundaryNotes Then
            Fecha_Desc = Traduc(5678) & Fecha_Desd & Traduc(5672) & Fecha_Hast & "**"
            WriteBoundaryNote(Fecha_Desc)
        End If


        ' Starting value. Because the number is incremented before use, entry numbers run 70001,
        ' 70002 and so on.
        Num_Apunte = 70000

        ' The department is trimmed, but the project is passed as stored.
        Departamento = Exportacion.Cabecera.Cod_Departamento.Trim
        Proyecto = Exportacion.Cabecera.Proyecto

        Dim Condicion_Apuntes As String
        Condicion_Apuntes = "Num_Concepto < 100"
        ' Cash-pass filter: concept numbers below 100, the given terminal, and the Fecha range
        ' that FechaEntre builds from the two bounds. Concept 112 falls outside this filter and is
        ' handled by the tip pass.
        Condicion_Apuntes = Condicion_Apuntes & " AND Terminal = " & Terminal_Caja.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Fecha", FechaDesde, Fechahasta)

        zTa.Fill(DtLineas, "*", "Caja_Lineas", Condicion_Apuntes, "Fecha", False, True)

        CapaUtil.zSQL.FechaMinima()

        ' A row whose Entrada_Salida is neither 1 nor 2 gets no entry number, produces no lines
        ' and adds no date, but it still reaches the flush at the end of the loop body.
        For Each Linea In DtLineas.Rows

            ' Outgoing movement: the amount comes from Importe_Salida. The concept account is
            ' debited and the payment-form account credited under the same entry number.
            If Linea.Entrada_Salida = 2 Then

                Num_Apunte = Num_Apunte + 1

                ' PadRight pads to 25 characters but never truncates, so a longer concept keeps
                ' its full length.
                Concepto = Linea.Concepto.Trim.PadRight(25, " ")
                ' The amount goes through bDecPrecioParaTotal, and its text is then right-aligned
                ' to 11 characters with leading spaces; for example, a 5-character amount text
                ' gains six spaces.
                Importe = zDecimales.bDecPrecioParaTotal(Linea.Importe_Salida).ToString
                Importe = Importe.Trim.PadLeft(11, " ")

                ' Looks up the cash-concept configuration for this terminal and concept number.
                ' When none exists, the debit goes to a single-space account with the fixed
                ' description Gastos Generales.
                ConceptoCaja = JournalEntryMaintenance.FindCashConcept(Terminal_Caja.ToString, Linea.Num_Concepto)

                If ConceptoCaja Is Nothing Then
                    Concepto_PGC = " "
                    Concepto_PGC_Desc = "Gastos Generales"
                Else
                    ' Outgoing lines use the concept's Cuenta_PGC_Debe. The incoming branch below
                    ' uses Cuenta_PGC_Haber instead.
                    Concepto_PGC = ConceptoCaja.Cuenta_PGC_Debe
                    Concepto_PGC_Desc = CashConceptName(ConceptoCaja.Concepto)
                End If

                ' PadLeft(5) never truncates. Numbers from 70001 upward already have five digits,
                ' and past 99999 they would grow to six.
                Num_Apunte_Str = Num_Apunte.ToString.Trim.PadLeft(5, "0")

                ' With notes suppressed, the two flags below independently select text lines with
                ' account records, objects, both or neither. Otherwise every line goes through
                ' WriteJournalEntry.
                If SuppressBoundaryNotes Then
                    ' In AddAccountingLine the ninth and tenth arguments carry the debit and
                    ' credit text. Here the amount is the debit and "0" the credit, matching
                    ' ImporteDebe in the object form.
                    If WriteLinesEnabled Then
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC, Concepto, Importe, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    ' This check is independent of WriteLinesEnabled, so with both flags on, each
                    ' movement is emitted in both forms.
                    If WriteRecordsEnabled Then
                        ' The object form carries the raw decimal Importe_Salida, not the padded
                        ' text. All three of its dates are the line's Fecha.
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC, _
                        .Concepto = Concepto, _
                        .ImporteDebe = Linea.Importe_Salida})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC, _
                        .Nombre = Concepto_PGC_Desc})
                    End If
                Else
                    ' "D" marks the debit side. The matching "H" credit line follows after the
                    ' payment-form lookup, under the same entry.
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC, Concepto, "D", Importe)
                End If

                'Seguidamente, generamos las lineas de posibles cobros y/o pagos:

                FPC = JournalEntryMaintenance.FindPaymentForm(Terminal_Caja.ToString, Linea.FormaPago.ToString)

                ' If there is no payment-form configuration, or it has a blank account, the
                ' counterpart account is left blank (ten spaces, widened to twelve below) with an
                ' empty description. The credit line is still written.
                If FPC Is Nothing Then
                    Concepto_PGC_SerieTpv = "          "
                    Concepto_PGC_Desc = ""
                Else
                    Concepto_PGC_SerieTpv = FPC.Cuenta_PGC
                    If Not Concepto_PGC_SerieTpv.Trim = "" Then
                        Concepto_PGC_Desc = PaymentFormNames.FindPaymentMethod(FPC.Forma_Pago)
                    Else
                        Concepto_PGC_SerieTpv = "          "
                        Concepto_PGC_Desc = ""
                    End If
                End If

                ' Normalises every payment-form account to 12 characters, right-aligned with
                ' spaces; a blank account becomes 12 spaces.
                Concepto_PGC_SerieTpv = Concepto_PGC_SerieTpv.Trim.PadLeft(12, " ")

                ' Credit side of the same entry number with the same amount text, so the two lines
                ' of the movement balance.
                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "0", Importe, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC_SerieTpv, _
                        .Concepto = Concepto, _
                        .ImporteHaber = Linea.Importe_Salida})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_SerieTpv, _
                        .Nombre = Concepto_PGC_Desc})
                    End If

                Else
                    ' Credit line in the WriteJournalEntry mode, completing the pair started by
                    ' the "D" line above.
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "H", Importe)

                End If

                'Condiciones de generacion de fechas para su inclusion.
                Actualizado = False
                ' Linear search of the collected dates, including the seed at index 0. The
                ' comparison is exact Date equality, so values that differ only in time of day
                ' count as different dates.
                For SegundoContador = 0 To Contador_Alerta
                    If Linea.Fecha = Arr_Fechas(SegundoContador) Then
                        Actualizado = True
                        Exit For
                    End If
                Next

                ' A date is appended only if the search found no match, which keeps the list free
                ' of duplicates.
                If Actualizado = False Then
                    Contador_Alerta = Contador_Alerta + 1
                    ' ReDim Preserve grows the array by one and keeps the earlier dates. For
                    ' example, rows dated A, A, B leave A and B at indexes 1 and 2, with
                    ' Contador_Alerta at 2.
                    ReDim Preserve Arr_Fechas(Contador_Alerta)
                    Arr_Fechas(Contador_Alerta) = Linea.Fecha
                End If

            End If

            ' Incoming movement: the amount comes from Importe_Entrada. The concept account is
            ' credited and the payment-form account debited, followed by an optional
            ' bank-commission pair.
            If Linea.Entrada_Salida = 1 Then

                Num_Apunte = Num_Apunte + 1

                Concepto = Linea.Concepto.Trim.PadRight(25, " ")
                Importe = zDecimales.bDecPrecioParaTotal(Linea.Importe_Entrada).ToString
                Importe = Importe.Trim.PadLeft(11, " ")

                ' If no concept configuration exists, the credit goes to a single-space account
                ' with the fixed description Ingresos Generales.
                ConceptoCaja = JournalEntryMaintenance.FindCashConcept(Terminal_Caja.ToString, Linea.Num_Concepto)
                If ConceptoCaja Is Nothing Then
                    Concepto_PGC_Cobros = " "
                    Concepto_PGC_Desc = "Ingresos Generales"
                Else
                    Concepto_PGC_Cobros = ConceptoCaja.Cuenta_PGC_Haber
                    ' Unlike the outgoing branch, the concept name is trimmed here.
                    Concepto_PGC_Desc = CashConceptName(ConceptoCaja.Concepto).Trim
                End If

                ' Same five-character entry-number text, shared by the concept, payment-form and
                ' commission lines of this movement.
                Num_Apunte_Str = Num_Apunte.ToString.Trim.PadLeft(5, "0")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        ' The amount goes in the credit position here, with "0" as the debit,
                        ' which is the reverse of the outgoing branch.
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_Cobros, Concepto, "0", Importe, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_Cobros, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC_Cobros, _
                        .Concepto = Concepto, _
                        .ImporteHaber = Linea.Importe_Entrada})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_Cobros, _
                        .Nombre = Concepto_PGC_Desc})
                    End If
                Else
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_Cobros, Concepto, "H", Importe)

                End If

                'Ahora, incluyo las formas de pago:

                FPC = JournalEntryMaintenance.FindPaymentForm(Terminal_Caja.ToString, Linea.FormaPago.ToString)
                ' Besides finding the account, this lookup sets the commission state. Every branch
                ' sets Aplica_Comision_Bancaria and Porc_Comision_Bancaria, so a previous row's
                ' commission never leaks into this one.
                If FPC Is Nothing Then
                    Concepto_PGC_SerieTpv = "          "
                    Concepto_PGC_Desc = ""
                    Concepto_Comision = ""

                    Aplica_Comision_Bancaria = False
                    Porc_Comision_Bancaria = 0
                Else
                    ' Concepto_Comision and the percentage are read only when the payment form has
                    ' a non-blank account. A blank account disables the commission.
                    Concepto_PGC_SerieTpv = FPC.Cuenta_PGC
                    If Not Concepto_PGC_SerieTpv.Trim = "" Then
                        Concepto_PGC_Desc = PaymentFormNames.FindPaymentMethod(FPC.Forma_Pago)

                        'Comisión Bancaria:
                        Concepto_Comision = FPC.Cuenta_PGC_Comision

                        ' A nonzero Dto_Comision_Bancaria enables the commission and becomes its
                        ' percentage.
                        If Not FPC.Dto_Comision_Bancaria = 0 Then
                            Aplica_Comision_Bancaria = True
                            Porc_Comision_Bancaria = FPC.Dto_Comision_Bancaria
                        Else
                            Aplica_Comision_Bancaria = False
                            Porc_Comision_Bancaria = 0
                        End If

                    Else
                        Concepto_PGC_SerieTpv = "          "
                        Concepto_PGC_Desc = ""

                        Concepto_Comision = ""

                        Aplica_Comision_Bancaria = False
                        Porc_Comision_Bancaria = 0

                    End If
                End If
                ' Same 12-character right alignment as for the outgoing payment-form account.
                Concepto_PGC_SerieTpv = Concepto_PGC_SerieTpv.Trim.PadLeft(12, " ")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        ' Debits the payment-form account with the full incoming amount, which
                        ' balances the concept credit above under the same entry number.
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, Importe, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC_SerieTpv, _
                        .Concepto = Concepto, _
                        .ImporteDebe = Linea.Importe_Entrada})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_SerieTpv, _
                        .Nombre = Concepto_PGC_Desc})
                    End If
                Else
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "D", Importe)

                End If


                'Una vez hechas las correspondientes anotaciones para las formas de pago, revisamos si se aplica una comisión bancaria para cada una de estas formas:
                If Aplica_Comision_Bancaria = True Then
                    ' The commission is a percentage of the incoming amount: 200 at 1.5 gives 200
                    ' * 1.5 / 100 = 3. It is posted as an extra debit/credit pair under the same
                    ' entry number.
                    Importe_Comision_Bancaria = (Linea.Importe_Entrada * Porc_Comision_Bancaria) / 100

                    Importe = zDecimales.bDecPrecioParaTotal(Importe_Comision_Bancaria).ToString
                    Importe = Importe.Trim.PadLeft(11, " ")

                    ' Concepto is overwritten with the fixed text plus the terminal number, so
                    ' terminal 3 gives "COMISIÓN BANCARIA 3". The next row recomputes Concepto
                    ' before using it.
                    Concepto = "COMISIÓN BANCARIA " & Terminal_Caja

                    If SuppressBoundaryNotes Then
                        If WriteLinesEnabled Then
                            ' Debits the commission account, then credits the payment-form account
                            ' with the same amount, so the commission pair balances on its own.
                            ' The commission text doubles as the account description.
                            AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_Comision, Concepto, Importe, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                            WriteAccountRecord(Concepto_Comision, Concepto, "", "", "", "", "", "", "", "", False, False, False)

                            AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "0", Importe, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                            WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto, "", "", "", "", "", "", "", "", False, False, False)
                        End If
                        If WriteRecordsEnabled Then
                            ' The object form uses the unrounded decimal commission, not the text
                            ' produced by bDecPrecioParaTotal.
                            AddEntryLine(New EntryLine() With _
                            {.TipoRegistro = "0", _
                            .Departamento = Departamento, _
                            .Proyecto = Proyecto, _
                            .NumeroAsiento = Num_Apunte_Str, _
                            .Fecha = Linea.Fecha, _
                            .FechaOperacion = Linea.Fecha, _
                            .FechaDocumento = Linea.Fecha, _
                            .Cuenta = Concepto_Comision, _
                            .Concepto = Concepto, _
                            .ImporteDebe = Importe_Comision_Bancaria})

                            AddEntryLine(New EntryLine() With _
                            {.TipoRegistro = "0", _
                            .Departamento = Departamento, _
                            .Proyecto = Proyecto, _
                            .NumeroAsiento = Num_Apunte_Str, _
                            .Fecha = Linea.Fecha, _
                            .FechaOperacion = Linea.Fecha, _
                            .FechaDocumento = Linea.Fecha, _
                            .Cuenta = Concepto_PGC_SerieTpv, _
                            .Concepto = Concepto, _
                            .ImporteHaber = Importe_Comision_Bancaria})

                            AddEntrySummary(New EntrySummary() With _
                            {.Cuenta = Concepto_Comision, _
                            .Nombre = Concepto})

                            AddEntrySummary(New EntrySummary() With _
                            {.Cuenta = Concepto_PGC_SerieTpv, _
                            .Nombre = Concepto})
                        End If
                    Else
                        ' The same debit/credit commission pair, in the WriteJournalEntry mode.
                        WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_Comision, Concepto, "D", Importe)
                        WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "H", Importe)

                    End If

                End If

                'Condiciones de generacion de fechas para su inclusion.
                Actualizado = False
                ' Same duplicate-free date collection as the outgoing branch, so a date seen in
                ' either branch is stored once.
                For SegundoContador = 0 To Contador_Alerta
                    If Linea.Fecha = Arr_Fechas(SegundoContador) Then
                        Actualizado = True
                        Exit For
                    End If
                Next

                If Actualizado = False Then
                    Contador_Alerta = Contador_Alerta + 1
                    ReDim Preserve Arr_Fechas(Contador_Alerta)
                    Arr_Fechas(Contador_Alerta) = Linea.Fecha
                End If

            End If

            ' Per-row flush: the pending main and secondary strings are encoded with
            ' _textEncoding, written to their writers and then emptied. Whatever built up during
            ' this row is therefore written before the next row starts.
            MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
            SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

            PendingMainRecord = ""
            PendingSecondaryRecord = ""

        Next

        'Ahora, vamos a sacar todas las propinas. A su vez, estas propinas también serán contabilizadas como cobros o pagos, segun el caso.

        Condicion_Apuntes = "Num_Concepto = 112"
        ' Tip pass: same terminal and date range, but only concept number 112, which the cash pass
        ' excluded with its below-100 filter.
        Condicion_Apuntes = Condicion_Apuntes & " AND Terminal = " & Terminal_Caja.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Fecha", FechaDesde, Fechahasta)

        ' DtLineas is filled again, this time with the tip rows, before the loop below reads it.
        zTa.Fill(DtLineas, "*", "Caja_Lineas", Condicion_Apuntes, "Fecha", False, True)


        CapaUtil.zSQL.FechaMinima()

        For Each Linea In DtLineas.Rows
            If Linea.Entrada_Salida = 2 Then
                Num_Apunte = Num_Apunte + 1

                Concepto = Linea.Concepto.Trim.PadRight(25, " ")
                Importe = zDecimales.bDecPrecioParaTotal(Linea.Importe_Salida).ToString
                Importe = Importe.Trim.PadLeft(11, " ")
                ' Tips use no concept configuration. The concept account is a blank 12-character
                ' field and the description is the fixed text PROPINAS.
                Concepto_PGC = "            "
                Concepto_PGC_Desc = "PROPINAS"

                ' Tips continue the shared numbering, so their entry numbers follow the last cash
                ' entry.
                Num_Apunte_Str = Num_Apunte.ToString.Trim.PadLeft(5, "0")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC, Concepto, Importe, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC, _
                        .Concepto = Concepto, _
                        .ImporteDebe = Linea.Importe_Salida})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC, _
                        .Nombre = Concepto_PGC_Desc})
                    End If
                Else
                    ' Debits the blank tip account; the payment-form credit below completes the
                    ' pair.
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC, Concepto, "D", Importe)

                End If
                'Seguidamente, generamos las lineas de posibles cobros y/o pagos:

                FPC = JournalEntryMaintenance.FindPaymentForm(Terminal_Caja.ToString, Linea.FormaPago.ToString)

                ' Same payment-form lookup and blank fallback as in the cash pass.
                If FPC Is Nothing Then
                    Concepto_PGC_SerieTpv = "          "
                    Concepto_PGC_Desc = ""
                Else
                    Concepto_PGC_SerieTpv = FPC.Cuenta_PGC
                    If Not Concepto_PGC_SerieTpv.Trim = "" Then
                        Concepto_PGC_Desc = PaymentFormNames.FindPaymentMethod(FPC.Forma_Pago)
                    Else
                        Concepto_PGC_SerieTpv = "          "
                        Concepto_PGC_Desc = ""
                    End If
                End If

                ' Widens the payment-form account to the same 12-character field used everywhere
                ' else.
                Concepto_PGC_SerieTpv = Concepto_PGC_SerieTpv.Trim.PadLeft(12, " ")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "0", Importe, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC_SerieTpv, _
                        .Concepto = Concepto, _
                        .ImporteHaber = Linea.Importe_Salida})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_SerieTpv, _
                        .Nombre = Concepto_PGC_Desc})
                    End If

                Else
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "H", Importe)


                End If

                'Condiciones de generacion de fechas para su inclusion.
                Actualizado = False
                For SegundoContador = 0 To Contador_Alerta
                    If Linea.Fecha = Arr_Fechas(SegundoContador) Then
                        Actualizado = True
                        Exit For
                    End If
                Next

                If Actualizado = False Then
                    Contador_Alerta = Contador_Alerta + 1
                    ReDim Preserve Arr_Fechas(Contador_Alerta)
                    Arr_Fechas(Contador_Alerta) = Linea.Fecha
                End If

            End If

            ' Incoming tip: the blank account is credited and the payment-form account is debited.
            If Linea.Entrada_Salida = 1 Then

                Num_Apunte = Num_Apunte + 1

                Concepto = Linea.Concepto.Trim.PadRight(25, " ")
                Importe = zDecimales.bDecPrecioParaTotal(Linea.Importe_Entrada).ToString
                Importe = Importe.Trim.PadLeft(11, " ")
                Concepto_PGC_Cobros = "            "
                ' The description here is PROPINA, singular, while outgoing tips use PROPINAS.
                Concepto_PGC_Desc = "PROPINA"

                Num_Apunte_Str = Num_Apunte.ToString.Trim.PadLeft(5, "0")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_Cobros, Concepto, "0", Importe, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_Cobros, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC_Cobros, _
                        .Concepto = Concepto, _
                        .ImporteHaber = Linea.Importe_Entrada})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_Cobros, _
                        .Nombre = Concepto_PGC_Desc})
                    End If
                Else
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_Cobros, Concepto, "H", Importe)

                End If
                'Ahora, incluyo las formas de pago:

                FPC = JournalEntryMaintenance.FindPaymentForm(Terminal_Caja.ToString, Linea.FormaPago.ToString)

                ' Same lookup and fallback as in the incoming cash branch, including the reset of
                ' the commission state on every path.
                If FPC Is Nothing Then
                    Concepto_PGC_SerieTpv = "          "
                    Concepto_PGC_Desc = ""

                    Concepto_Comision = ""
                    Aplica_Comision_Bancaria = False
                    Porc_Comision_Bancaria = 0

                Else
                    Concepto_PGC_SerieTpv = FPC.Cuenta_PGC
                    If Not Concepto_PGC_SerieTpv.Trim = "" Then
                        Concepto_PGC_Desc = PaymentFormNames.FindPaymentMethod(FPC.Forma_Pago)

                        'Comisión Bancaria:
                        Concepto_Comision = FPC.Cuenta_PGC_Comision

                        If Not FPC.Dto_Comision_Bancaria = 0 Then
                            Aplica_Comision_Bancaria = True
                            Porc_Comision_Bancaria = FPC.Dto_Comision_Bancaria
                        Else
                            Aplica_Comision_Bancaria = False
                            Porc_Comision_Bancaria = 0
                        End If

                    Else
                        Concepto_PGC_SerieTpv = "          "
                        Concepto_PGC_Desc = ""

                        Concepto_Comision = ""
                        Aplica_Comision_Bancaria = False
                        Porc_Comision_Bancaria = 0
                    End If
                End If
                Concepto_PGC_SerieTpv = Concepto_PGC_SerieTpv.Trim.PadLeft(12, " ")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        ' Debits the payment-form account with the tip amount, balancing the
                        ' blank-account credit above.
                        AddAccountingLine(Linea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, Importe, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = Linea.Fecha, _
                        .FechaOperacion = Linea.Fecha, _
                        .FechaDocumento = Linea.Fecha, _
                        .Cuenta = Concepto_PGC_SerieTpv, _
                        .Concepto = Concepto, _
                        .ImporteDebe = Linea.Importe_Entrada})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_SerieTpv, _
                        .Nombre = Concepto_PGC_Desc})
                    End If
                Else
                    WriteJournalEntry(Linea.Fecha.ToString, Linea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "D", Importe)

                End If

                'Condiciones de generacion de fechas para su inclusion.
                Actualizado = False
                ' Tip dates go into the same list, so a date first seen here is also marked
                ' exported at the end.
                For SegundoContador = 0 To Contador_Alerta
                    If Linea.Fecha = Arr_Fechas(SegundoContador) Then
                        Actualizado = True
                        Exit For
                    End If
                Next

                If Actualizado = False Then
                    Contador_Alerta = Contador_Alerta + 1
                    ReDim Preserve Arr_Fechas(Contador_Alerta)
                    Arr_Fechas(Contador_Alerta) = Linea.Fecha
                End If

            End If

            ' Per-row flush for the tip pass, as in the cash pass.
            MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
            SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

            PendingMainRecord = ""
            PendingSecondaryRecord = ""

        Next

        'Ahora, vamos a sacar todas las facturas hechas a clientes y lo que cobramos (crédito) por la terminal seleccionada.
        Dim zCte As New CustomerMaintenance(False, False, False, False, False)

        ' Customer pass: all Caja_SubLineas rows for the terminal and date range, with no concept
        ' filter.
        Condicion_Apuntes = "Terminal = " & Terminal_Caja.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Fecha", FechaDesde, Fechahasta)

        zTa.Fill(DtSubLineas, "*", "Caja_SubLineas", Condicion_Apuntes, "Fecha", False, True)

        For Each SubLinea In DtSubLineas.Rows
            ' Sub-lines without a customer code are skipped entirely: no entry number, no lines,
            ' no collected date and no flush.
            If Not SubLinea.Cod_Cliente = 0 Then
                Num_Apunte = Num_Apunte + 1

                Num_Apunte_Str = Num_Apunte.ToString.Trim.PadLeft(5, "0")

                ' The series row for the sub-line's SerieTpv decides, for document types 1 and 6,
                ' whether a general customer account is used.
                PrCliente = FiscalRegistry.LeerSerieFiltrada(SubLinea.SerieTpv)

                ' Types 1 and 6 go through the series settings first; every other type reads the
                ' customer directly.
                If SubLinea.Tipo_Documento = 1 OrElse SubLinea.Tipo_Documento = 6 Then 'Si es una factura de Cliente...
                    ' With no series row, the customer account is empty and the entry uses the
                    ' generic name Clientes Varios with blank customer data.
                    If PrCliente Is Nothing Then
                        CuentaGeneralClientes = ""
                        TextoAsiento = "Clientes Varios"

                        For i = 1 To 5
                            DatosCliente(i) = ""
                        Next
                    ElseIf PrCliente.CtaClienteGeneral_Propia = 1 Then 'Si se trabaja con Cuenta General 43000000
                        ' When CtaClienteGeneral_Propia is 1, the entry posts to the series'
                        ' Cta_Clientes account under the generic name, ignoring the customer's own
                        ' account and data.
                        CuentaGeneralClientes = PrCliente.Cta_Clientes
                        TextoAsiento = "Clientes Varios"

                        For i = 1 To 5
                            DatosCliente(i) = ""
                        Next

                    Else
                        ' Otherwise, if zCte.Leer finds the customer code, its own account, fiscal
                        ' name and address data are used.
                        If zCte.Leer(SubLinea.Cod_Cliente) Then

                            CuentaGeneralClientes = zCte.CustomerRow.Cuenta_PGC

                            TextoAsiento = zCte.CustomerRow.Nombre_Fiscal

                            DatosCliente(1) = zCte.CustomerRow.Nif.Trim
                            DatosCliente(2) = CustomerMaintenance.DireccionAComponer(zCte.CustomerRow.Direccion, zCte.CustomerRow.Numero_SDO)
                            DatosCliente(3) = zCte.CustomerRow.Poblacion.Trim
                            DatosCliente(4) = zCte.CustomerRow.Provincia.Trim
                            DatosCliente(5) = zCte.CustomerRow.Codigo_Postal
                        Else
                            ' If the customer code is not found, the entry falls back to the
                            ' series account under the generic name, not to an empty account.
                            CuentaGeneralClientes = PrCliente.Cta_Clientes
                            TextoAsiento = "Clientes Varios"

                            For i = 1 To 5
                                DatosCliente(i) = ""
                            Next

                        End If
                    End If
                Else
                    ' Other document types ignore the series. A known customer supplies its own
                    ' account and data.
                    If zCte.Leer(SubLinea.Cod_Cliente) Then

                        CuentaGeneralClientes = zCte.CustomerRow.Cuenta_PGC

                        TextoAsiento = zCte.CustomerRow.Nombre_Fiscal

                        DatosCliente(1) = zCte.CustomerRow.Nif.Trim
                        DatosCliente(2) = CustomerMaintenance.DireccionAComponer(zCte.CustomerRow.Direccion, zCte.CustomerRow.Numero_SDO)
                        DatosCliente(3) = zCte.CustomerRow.Poblacion.Trim
                        DatosCliente(4) = zCte.CustomerRow.Provincia.Trim
                        DatosCliente(5) = zCte.CustomerRow.Codigo_Postal

                    Else
                        ' An unknown customer on these types leaves the account empty, unlike the
                        ' series fallback used for types 1 and 6.
                        CuentaGeneralClientes = ""
                        TextoAsiento = "Clientes Varios"

                        For i = 1 To 5
                            DatosCliente(i) = ""
                        Next


                    End If
                End If

                ' An empty account becomes 12 spaces; any other account is right-aligned to 12
                ' characters.
                CuentaGeneralClientes = CuentaGeneralClientes.Trim.PadLeft(12, " ")

                'Asignar nombre de cuenta de cliente
                If SubLinea.Tipo_Documento = 3 Then
                    ' Document text: type 3 uses translated text for both fields. Types 1 and 6
                    ' give "F.S 152" and "F.S. [152]" for document 152, and any other type gives
                    ' "F. 152" and "FRA. [152]".
                    NumDocDesc_SubCuenta = Traduc(13917)
                    TextoDocumento = Traduc(13917)
                ElseIf SubLinea.Tipo_Documento = 1 OrElse SubLinea.Tipo_Documento = 6 Then
                    NumDocDesc_SubCuenta = "F.S " & SubLinea.Num_Documento.ToString
                    TextoDocumento = "F.S. [" & SubLinea.Num_Documento.ToString & "]"
                Else
                    NumDocDesc_SubCuenta = "F. " & SubLinea.Num_Documento.ToString
                    TextoDocumento = "FRA. [" & SubLinea.Num_Documento.ToString & "]"
                End If

                ' Importe_Str is later overwritten with the commission amount, so the customer and
                ' payment-form lines must use it before the commission block runs.
                Importe_Str = zDecimales.bDecPrecioParaTotal(SubLinea.Importe).ToString
                Importe_Str = Importe_Str.Trim.PadLeft(11, " ")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        ' Credits the customer account with the sub-line amount. The NIF and the
                        ' account name are passed as the last two arguments.
                        AddAccountingLine(SubLinea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, SubLinea.Fecha.ToString, CuentaGeneralClientes, NumDocDesc_SubCuenta, "0", Importe_Str, "", "", "", "", "", "", " ", False, False, " ", "1", " ", " ", DatosCliente(1), TextoAsiento)

                        ' The customer account record carries the five DatosCliente values. Its
                        ' twelfth argument is True here, while every other account record in this
                        ' method passes False.
                        WriteAccountRecord(CuentaGeneralClientes, TextoAsiento, DatosCliente(1), DatosCliente(2), DatosCliente(3), DatosCliente(4), DatosCliente(5), "", "", "", False, True, False)
                    End If
                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = SubLinea.Fecha, _
                        .FechaOperacion = SubLinea.Fecha, _
                        .FechaDocumento = SubLinea.Fecha, _
                        .Cuenta = CuentaGeneralClientes, _
                        .Concepto = TextoDocumento, _
                        .ImporteHaber = SubLinea.Importe, _
                        .Nif = DatosCliente(1), _
                        .NombreFactura = TextoAsiento})

                        ' The summary is marked EsCliente and carries the full address data,
                        ' unlike the plain account summaries.
                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = CuentaGeneralClientes, _
                        .Nombre = TextoAsiento, _
                        .CodigoPostal = DatosCliente(5), _
                        .Direccion = DatosCliente(2), _
                        .Nif = DatosCliente(1), _
                        .Poblacion = DatosCliente(3), _
                        .Provincia = DatosCliente(4), _
                        .EsCliente = True})
                    End If
                Else
                    ' In the WriteJournalEntry mode, the customer data goes through
                    ' WriteCustomerAccount. Its argument order (address, postal code, town,
                    ' province, NIF) differs from the order used by WriteAccountRecord.
                    WriteJournalEntry(SubLinea.Fecha.ToString, SubLinea.Fecha.ToString, CuentaGeneralClientes, NumDocDesc_SubCuenta, "H", Importe_Str)
                    WriteCustomerAccount(CuentaGeneralClientes, TextoAsiento, DatosCliente(2), DatosCliente(5), DatosCliente(3), DatosCliente(4), DatosCliente(1))

                End If

                ' The payment form comes from GetSubLinePaymentForm rather than from a FormaPago
                ' field as in the two cash passes.
                FormaPago_SubLinea = GetSubLinePaymentForm(SubLinea)

                ' Same lookup, blank fallback and commission reset as in the incoming cash branch.
                FPC = JournalEntryMaintenance.FindPaymentForm(Terminal_Caja.ToString, FormaPago_SubLinea.ToString)

                If FPC Is Nothing Then
                    Concepto_PGC_SerieTpv = "          "
                    Concepto_PGC_Desc = ""

                    Concepto_Comision = ""
                    Aplica_Comision_Bancaria = False
                    Porc_Comision_Bancaria = 0

                Else
                    Concepto_PGC_SerieTpv = FPC.Cuenta_PGC
                    If Not Concepto_PGC_SerieTpv.Trim = "" Then
                        Concepto_PGC_Desc = PaymentFormNames.FindPaymentMethod(FPC.Forma_Pago)

                        'Comisión Bancaria:
                        Concepto_Comision = FPC.Cuenta_PGC_Comision

                        If Not FPC.Dto_Comision_Bancaria = 0 Then
                            Aplica_Comision_Bancaria = True
                            Porc_Comision_Bancaria = FPC.Dto_Comision_Bancaria
                        Else
                            Aplica_Comision_Bancaria = False
                            Porc_Comision_Bancaria = 0
                        End If

                    Else
                        Concepto_PGC_SerieTpv = "          "
                        Concepto_PGC_Desc = ""
                        Concepto_Comision = ""

                        Aplica_Comision_Bancaria = False
                        Porc_Comision_Bancaria = 0

                    End If
                End If

                ' Gives the payment-form account the same 12-character width as the customer
                ' account.
                Concepto_PGC_SerieTpv = Concepto_PGC_SerieTpv.Trim.PadLeft(12, " ")

                If SuppressBoundaryNotes Then
                    If WriteLinesEnabled Then
                        ' Debits the payment-form account with the sub-line amount, balancing the
                        ' customer credit.
                        AddAccountingLine(SubLinea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, SubLinea.Fecha.ToString, Concepto_PGC_SerieTpv, NumDocDesc_SubCuenta, Importe_Str, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                        WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto_PGC_Desc, "", "", "", "", "", "", "", "", False, False, False)
                    End If

                    If WriteRecordsEnabled Then
                        AddEntryLine(New EntryLine() With _
                        {.TipoRegistro = "0", _
                        .Departamento = Departamento, _
                        .Proyecto = Proyecto, _
                        .NumeroAsiento = Num_Apunte_Str, _
                        .Fecha = SubLinea.Fecha, _
                        .FechaOperacion = SubLinea.Fecha, _
                        .FechaDocumento = SubLinea.Fecha, _
                        .Cuenta = Concepto_PGC_SerieTpv, _
                        .Concepto = TextoDocumento, _
                        .ImporteDebe = SubLinea.Importe})

                        AddEntrySummary(New EntrySummary() With _
                        {.Cuenta = Concepto_PGC_SerieTpv, _
                        .Nombre = Concepto_PGC_Desc})
                    End If

                Else
                    WriteJournalEntry(SubLinea.Fecha.ToString, SubLinea.Fecha.ToString, Concepto_PGC_SerieTpv, NumDocDesc_SubCuenta, "D", Importe_Str)

                End If

                ' Reached only when the payment form has a non-blank account and a nonzero
                ' commission percentage.
                If Aplica_Comision_Bancaria = True Then
                    ' The commission is taken on the sub-line amount: 80 at 2 gives 80 * 2 / 100 =
                    ' 1.6.
                    Importe_Comision_Bancaria = (SubLinea.Importe * Porc_Comision_Bancaria) / 100

                    Importe_Str = zDecimales.bDecPrecioParaTotal(Importe_Comision_Bancaria).ToString
                    Importe_Str = Importe_Str.Trim.PadLeft(11, " ")

                    ' Concepto is set here only for the commission lines; the customer and
                    ' payment-form lines above used the document text.
                    Concepto = "COMISIÓN BANCARIA " & Terminal_Caja

                    If SuppressBoundaryNotes Then
                        If WriteLinesEnabled Then
                            AddAccountingLine(SubLinea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, SubLinea.Fecha.ToString, Concepto_Comision, Concepto, Importe_Str, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                            WriteAccountRecord(Concepto_Comision, Concepto, "", "", "", "", "", "", "", "", False, False, False)

                            AddAccountingLine(SubLinea.Fecha.ToString, "0", Departamento, Proyecto, Num_Apunte_Str, SubLinea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "0", Importe_Str, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")

                            WriteAccountRecord(Concepto_PGC_SerieTpv, Concepto, "", "", "", "", "", "", "", "", False, False, False)
                        End If

                        If WriteRecordsEnabled Then
                            AddEntryLine(New EntryLine() With _
                            {.TipoRegistro = "0", _
                            .Departamento = Departamento, _
                            .Proyecto = Proyecto, _
                            .NumeroAsiento = Num_Apunte_Str, _
                            .Fecha = SubLinea.Fecha, _
                            .FechaOperacion = SubLinea.Fecha, _
                            .FechaDocumento = SubLinea.Fecha, _
                            .Cuenta = Concepto_Comision, _
                            .Concepto = Concepto, _
                            .ImporteDebe = Importe_Comision_Bancaria})

                            AddEntryLine(New EntryLine() With _
                            {.TipoRegistro = "0", _
                            .Departamento = Departamento, _
                            .Proyecto = Proyecto, _
                            .NumeroAsiento = Num_Apunte_Str, _
                            .Fecha = SubLinea.Fecha, _
                            .FechaOperacion = SubLinea.Fecha, _
                            .FechaDocumento = SubLinea.Fecha, _
                            .Cuenta = Concepto_PGC_SerieTpv, _
                            .Concepto = Concepto, _
                            .ImporteHaber = Importe_Comision_Bancaria})

                            AddEntrySummary(New EntrySummary() With _
                            {.Cuenta = Concepto_Comision, _
                            .Nombre = Concepto})

                            AddEntrySummary(New EntrySummary() With _
                            {.Cuenta = Concepto_PGC_SerieTpv, _
                            .Nombre = Concepto})
                        End If
                    Else
                        ' The commission pair in the WriteJournalEntry mode, under the same entry
                        ' number as the customer lines.
                        WriteJournalEntry(SubLinea.Fecha.ToString, SubLinea.Fecha.ToString, Concepto_Comision, Concepto, "D", Importe_Str)
                        WriteJournalEntry(SubLinea.Fecha.ToString, SubLinea.Fecha.ToString, Concepto_PGC_SerieTpv, Concepto, "H", Importe_Str)

                    End If
                End If

                'Condiciones de generacion de fechas para su inclusion.
                Actualizado = False
                ' Dates are collected only for sub-lines with a customer, because this block sits
                ' inside the Cod_Cliente check.
                For SegundoContador = 0 To Contador_Alerta
                    If SubLinea.Fecha = Arr_Fechas(SegundoContador) Then
                        Actualizado = True
                        Exit For
                    End If
                Next

                If Actualizado = False Then
                    Contador_Alerta = Contador_Alerta + 1
                    ReDim Preserve Arr_Fechas(Contador_Alerta)
                    Arr_Fechas(Contador_Alerta) = SubLinea.Fecha
                End If

                ' This flush is inside the customer check, so skipped sub-lines write nothing.
                MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                PendingMainRecord = ""
                PendingSecondaryRecord = ""
            End If
        Next


        ' Closing note, written under the same condition as the opening one but with its own
        ' translated prefix.
        If Not SuppressBoundaryNotes Then
            Fecha_Desc = Traduc(5679) & Fecha_Desd & Traduc(5672) & Fecha_Hast & "**"
            WriteBoundaryNote(Fecha_Desc)
        End If

        ' The days are marked as exported (Caja) only here, after every cash line, tip and customer sub-line has
        ' been written. An exception thrown earlier in the method means this loop is never
        ' reached. Each collected date is passed once, with the terminal. Dates are collected only
        ' from rows that produced entries.
        For SegundoContador = 1 To Contador_Alerta
            ' Index 0 holds the FechaMinima seed, so starting the loop at 1 passes only collected
            ' dates. When no row produced entries, Contador_Alerta is 0 and nothing is marked.
            JournalEntryMaintenance.MarcarExportado(Terminal_Caja, Arr_Fechas(SegundoContador), "Caja")
        Next

        ' Final flush of anything still pending once all passes and the export marks are done.
        MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
        SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

        PendingMainRecord = ""
        PendingSecondaryRecord = ""

    End Sub

End Class
