' Writes the accounting journal entries for one point-of-sale series on one terminal over a date
' range. It loads the series' documents of type 1 or 6 and their payment rows, then lists the
' distinct system dates. For each date it adds VAT, payment and tip figures into form-level
' totals, which PostSalesEntries reads. After each posting, the pending main and secondary record
' text is encoded, written to the two writers and emptied, and the shared totals and sales-account
' arrays are cleared so the next entry starts from zero. Depending on the series settings, a date
' yields one summary entry, several capped batches, and/or one entry per customer document.
Imports CapaDatos
Imports CapaDatosProcesos

Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' instrucciones_configuracion is passed unchanged to GroupDocumentLinesByAccount and
    ''' PostSalesEntries. VatRates, VatBases and VatAmounts are indexed by the whole-number VAT
    ''' rate, so they must be long enough for the highest rate found on any document.
    ''' </summary>
    Private Sub WriteSeriesJournal(ByVal rserie As DsSeriesTpv.SeriesTpvRow, ByVal IDTerminal As Decimal, ByVal fecha_desde As Date, ByVal fecha_hasta As Date, ByVal instrucciones_configuracion As JournalEntryMaintenance)
        Dim Filtro As String
        Dim Dq_Documentos_Cabecera As New DsDocumentos.Documentos_CabeceraDataTable
        Dim Mfecha_Realpago As Date = CapaUtil.zSQL.FechaMinima
        Dim Mfecha_Realpago_Agrupada As Date = CapaUtil.zSQL.FechaMinima
        Dim row_documentos As DsDocumentos.Documentos_CabeceraRow
        Dim TAdapters As New CapaUtil.zTableAdapter
        Dim Mimporte_pagado As Decimal = 0
        Dim contador_tickets As Decimal
        Dim Textfecha_desde As String
        Dim Textfecha_hasta As String
        Dim Encabezado_Fecha As String
        Dim importe_tope As Decimal = 0
        Dim BAgrupar As Boolean = False
        Dim total_venta_agrupada As Decimal = 0
        Dim BRelacionado As Boolean = False
        Dim SQLCliente As String = ""
        Dim aplicar_cta_articulo As Boolean = False
        Dim lote_con_tickets As Boolean = False

        Dim dqpagosaplazados As New DsInformesPuente.DtFPContabilidadDataTable

        ' The dates are not zero-padded, so day 5 of month 3 gives "5/3/" followed by the year.
        ' These texts appear only in the boundary notes.
        Textfecha_desde = fecha_desde.Day & "/" & fecha_desde.Month & "/" & fecha_desde.Year
        Textfecha_hasta = fecha_hasta.Day & "/" & fecha_hasta.Month & "/" & fecha_hasta.Year
        ' Each PostSalesEntries call receives this counter, and it goes up by one after each call.
        ' Entries written in one call are therefore numbered 50000, 50001 and so on, and every
        ' call starts again at 50000.
        contador_tickets = 50000

        ' Grouping by amount applies only in mode 2 with a positive cap. Otherwise each date
        ' closes as a single entry, however large its total.
        If rserie.AgruparCantidad > 0 AndAlso rserie.Separado_Agrupado = 2 Then
            BAgrupar = True
            importe_tope = rserie.AgruparCantidad
        End If

        ' With customer split on, SQLCliente limits the per-date payment and document selects to
        ' Codigo_Cliente = 0. Documents with a customer are then posted one by one in the
        ' BRelacionado pass. The payment table must also have a Codigo_Cliente column for that
        ' select to work.
        If rserie.Separado_Agrupado = 2 AndAlso rserie.RupturaCliente Then
            BRelacionado = True
            SQLCliente = " AND Codigo_Cliente = 0"
        Else
            SQLCliente = ""
        End If

        ' The range is tested on Fecha_Sistema, not on Fecha.
        Filtro = "(Tipo = 1 OR Tipo = 6) AND Serie = " & CapaUtil.zSQL.Cadena(rserie.Serie)
        Filtro = Filtro & " AND Terminal = " & IDTerminal.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Fecha_Sistema", fecha_desde, fecha_hasta)
        TAdapters.Fill(Dq_Documentos_Cabecera, "*", "Documentos_Cabecera", Filtro, "Fecha,Numero", False, True, "")

        ' The same conditions are rebuilt with table-qualified column names and passed to
        ' EstablecerFopaPdif, which returns the payment rows used below.
        Filtro = "(Documentos_Cabecera.Tipo = 1 OR Documentos_Cabecera.Tipo = 6) AND Documentos_Cabecera.Serie = " & CapaUtil.zSQL.Cadena(rserie.Serie)
        Filtro = Filtro & " AND Documentos_Cabecera.Terminal = " & IDTerminal.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Documentos_Cabecera.Fecha_Sistema", fecha_desde, fecha_hasta)

        dqpagosaplazados = EstablecerFopaPdif(Filtro)

        ' The start and end notes are written only when the series has documents in the range.
        If Dq_Documentos_Cabecera.Rows.Count > 0 AndAlso Not SuppressBoundaryNotes Then
            Encabezado_Fecha = "**INICIO APUNTES DOCUMENTOS DE LA SERIE " & rserie.Serie & " DEL " & Textfecha_desde & " AL " & Textfecha_hasta & "**"
            WriteBoundaryNote(Encabezado_Fecha)
        End If

        ' This sentinel is earlier than any real system date, so the first row always opens a new
        ' date.
        Dim old_fecha As Date = "01/01/1500"
        Dim index_fecha As Integer = -1
        Dim array_de_fechas() As Date = Nothing

        ' The rows are sorted by Fecha_Sistema, so equal dates sit next to each other. Comparing
        ' each row with the previous one is enough to list each date once, in ascending order.
        ' Example: dates A, A, B give [A, B] with index_fecha = 1. An empty table leaves
        ' index_fecha at -1, so the loop below never runs.
        For Each row_documentos In Dq_Documentos_Cabecera.Select("", "Fecha_Sistema,Numero")
            If row_documentos.Fecha_Sistema <> old_fecha Then
                old_fecha = row_documentos.Fecha_Sistema
                index_fecha = index_fecha + 1
                If index_fecha = 0 Then
                    ReDim array_de_fechas(0)
                Else
                    ReDim Preserve array_de_fechas(index_fecha)
                End If
                array_de_fechas(index_fecha) = old_fecha
            End If
        Next row_documentos

        ' total_venta_agrupada is not reset here. It is reset only after a posting at the end of a
        ' date.
        For index_fecha_general As Integer = 0 To index_fecha
            Mfecha_Realpago = CapaUtil.zSQL.FechaMinima
            Mfecha_Realpago_Agrupada = CapaUtil.zSQL.FechaMinima
            Mimporte_pagado = 0
            lote_con_tickets = False

            'pagos aplazados tickets
            For Each rpagos As DsInformesPuente.DtFPContabilidadRow In dqpagosaplazados.Select("Fecha = " & CapaUtil.zSQL.FechaMem(array_de_fechas(index_fecha_general)) & SQLCliente)
                ' Only non-deferred payments are added, into the _paymentTotals slot for their
                ' Forma_Pago. They are added once for the whole date, before any capped batch is
                ' posted.
                If rpagos.Pago_Aplazado = False Then
                    _paymentTotals(Convert.ToInt32(rpagos.Forma_Pago)) += rpagos.Importe_Pago
                End If
            Next

            For Each row_documentos In Dq_Documentos_Cabecera.Select("Fecha_Sistema = " & CapaUtil.zSQL.FechaMem(array_de_fechas(index_fecha_general)) & SQLCliente)
                ' Only the first document reached sets _firstNumber, because later documents find
                ' it non-blank.
                If _firstNumber.Trim = "" Then
                    _firstNumber = row_documentos.Numero.ToString()
                End If

                ' The current document's total is included before the cap is checked.
                total_venta_agrupada = total_venta_agrupada + row_documentos.Total_Con_Propina
                Mfecha_Realpago = row_documentos.Fecha
                Mfecha_Realpago_Agrupada = row_documentos.Fecha_Sistema

                ' The batch is flushed only when it already holds a document and adding this one
                ' reaches the cap. Example: with a cap of 1000 and tickets of 600 and 500, the
                ' second ticket brings the total to 1100. The batch is posted holding only the 600
                ' ticket, and the total restarts at 500. A single ticket above the cap never
                ' triggers a flush by itself.
                If BAgrupar AndAlso lote_con_tickets AndAlso total_venta_agrupada >= importe_tope Then
                    If aplicar_cta_articulo = True Then
                        CloseArticleAccountEntries()
                    End If

                    ' The batch posted here is dated with the current document's Fecha and
                    ' Fecha_Sistema, because both were assigned just above, before the check.
                    PostSalesEntries(Mfecha_Realpago_Agrupada, rserie, aplicar_cta_articulo, 0, contador_tickets, IDTerminal, Mfecha_Realpago, Mimporte_pagado, instrucciones_configuracion, 2, True, False, 0)

                    contador_tickets = contador_tickets + 1

                    MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                    SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""
                    ClearEntryTotals()

                    ' The document that triggered the flush opens the next batch. Its VAT and tip
                    ' are added after this block.
                    total_venta_agrupada = row_documentos.Total_Con_Propina
                    Mimporte_pagado = 0

                    _lastLineIndex = -1
                    SalesAccountCodes = Nothing
                    SalesAccountTaxes = Nothing
                    SalesAccountBases = Nothing
                    _lastLineIndex = -1

                End If

                'Sumas y apuntes de cuentas y cálculo iva aplicado
                If row_documentos.Base1 <> 0 OrElse row_documentos.IVA1 <> 0 Then
                    ' Each VAT band goes into the slot numbered by its rate. For example, rate 21
                    ' stores 21 in VatRates(21) and adds the base and the VAT amount to the same
                    ' slot. Convert.ToInt32 rounds fractional rates to the nearest whole number,
                    ' halves to even, so 10.5 lands in slot 10. A band is skipped only when both
                    ' its base and its rate are zero, so zero-rated bases still count in slot 0.
                    VatRates(System.Convert.ToInt32(row_documentos.IVA1)) = row_documentos.IVA1
                    VatBases(System.Convert.ToInt32(row_documentos.IVA1)) += row_documentos.Base1
                    VatAmounts(System.Convert.ToInt32(row_documentos.IVA1)) += row_documentos.Importe_IVA1
                End If
                If row_documentos.Base2 <> 0 OrElse row_documentos.IVA2 <> 0 Then
                    VatRates(System.Convert.ToInt32(row_documentos.IVA2)) = row_documentos.IVA2
                    VatBases(System.Convert.ToInt32(row_documentos.IVA2)) += row_documentos.Base2
                    VatAmounts(System.Convert.ToInt32(row_documentos.IVA2)) += row_documentos.Importe_IVA2
                End If
                If row_documentos.Base3 <> 0 OrElse row_documentos.IVA3 <> 0 Then
                    VatRates(System.Convert.ToInt32(row_documentos.IVA3)) = row_documentos.IVA3
                    VatBases(System.Convert.ToInt32(row_documentos.IVA3)) += row_documentos.Base3
                    VatAmounts(System.Convert.ToInt32(row_documentos.IVA3)) += row_documentos.Importe_IVA3
                End If
                If row_documentos.Base4 <> 0 OrElse row_documentos.IVA4 <> 0 Then
                    VatRates(System.Convert.ToInt32(row_documentos.IVA4)) = row_documentos.IVA4
                    VatBases(System.Convert.ToInt32(row_documentos.IVA4)) += row_documentos.Base4
                    VatAmounts(System.Convert.ToInt32(row_documentos.IVA4)) += row_documentos.Importe_IVA4
                End If
                If row_documentos.Base5 <> 0 OrElse row_documentos.IVA5 <> 0 Then
                    VatRates(System.Convert.ToInt32(row_documentos.IVA5)) = row_documentos.IVA5
                    VatBases(System.Convert.ToInt32(row_documentos.IVA5)) += row_documentos.Base5
                    VatAmounts(System.Convert.ToInt32(row_documentos.IVA5)) += row_documentos.Importe_IVA5
                End If

                ' The flag is set again from the series for each document, and
                ' CloseArticleAccountEntries uses it before every posting.
                aplicar_cta_articulo = False
                'igualmente que en facturacion version 4 esta aplicacion de la cuenta ordinaria la ha eliminado de aki.
                If rserie.AplicarCtaPorArticulo Then
                    aplicar_cta_articulo = True
                End If

                'aplicar ctas por articulo
                If aplicar_cta_articulo = True Then
                    ' The lines of this one document, found by terminal, system date and number,
                    ' are grouped by account.
                    GroupDocumentLinesByAccount(rserie, row_documentos.Terminal, row_documentos.Fecha_Sistema, row_documentos.Numero, instrucciones_configuracion, 0)
                End If

                'aplicar cta que no incluye propina
                Mimporte_pagado = Mimporte_pagado + row_documentos.Propina
                ' Marks that the open batch holds at least one document, which the cap check
                ' requires before it flushes.
                lote_con_tickets = True

                ' _lastNumber ends up holding the last document processed in any pass.
                _lastNumber = row_documentos.Numero.ToString

            Next

            ' If Mfecha_Realpago is still the minimum date, no document was selected for this
            ' date, for example when every one had a customer under split. In that case nothing is
            ' posted or marked.
            If Mfecha_Realpago <> CapaUtil.zSQL.FechaMinima Then

                If aplicar_cta_articulo = True Then
                    CloseArticleAccountEntries()
                End If

                PostSalesEntries(Mfecha_Realpago_Agrupada, rserie, aplicar_cta_articulo, 0, contador_tickets, IDTerminal, Mfecha_Realpago, Mimporte_pagado, instrucciones_configuracion, 2, True, False, 0)

                contador_tickets = contador_tickets + 1

                MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                PendingMainRecord = ""
                PendingSecondaryRecord = ""
                ClearEntryTotals()

                ' The terminal and date are marked as exported with "TB/TM", using the Fecha of
                ' the last document in the date.
                JournalEntryMaintenance.MarcarExportado(IDTerminal, Mfecha_Realpago, "TB/TM")

                ' Resetting the total here means each date's grouping starts from zero.
                total_venta_agrupada = 0
                SalesAccountCodes = Nothing
                SalesAccountTaxes = Nothing
                SalesAccountBases = Nothing
                _lastLineIndex = -1

            End If

            ' Each document with a customer gets its own entry, posted with the split flag and its
            ' Codigo_Cliente.
            If BRelacionado Then

                For Each row_documentos In Dq_Documentos_Cabecera.Select("Fecha_Sistema = " & CapaUtil.zSQL.FechaMem(array_de_fechas(index_fecha_general)) & " AND Codigo_Cliente > 0")
                    If _firstNumber.Trim = "" Then
                        _firstNumber = row_documentos.Numero.ToString()
                    End If

                    Mfecha_Realpago = row_documentos.Fecha
                    Mfecha_Realpago_Agrupada = row_documentos.Fecha_Sistema

                    ' Payments are matched to this document by Serie and Numero rather than by
                    ' date, so the entry holds only its own payments.
                    For Each rpagos As DsInformesPuente.DtFPContabilidadRow In dqpagosaplazados.Select("Serie = " & CapaUtil.zSQL.Cadena(row_documentos.Serie) & " AND Numero = " & row_documentos.Numero)
                        If rpagos.Pago_Aplazado = False Then
                            _paymentTotals(Convert.ToInt32(rpagos.Forma_Pago)) += rpagos.Importe_Pago
                        End If
                    Next

                    'Sumas y apuntes de cuentas y cálculo iva aplicado
                    If row_documentos.Base1 <> 0 OrElse row_documentos.IVA1 <> 0 Then
                        VatRates(System.Convert.ToInt32(row_documentos.IVA1)) = row_documentos.IVA1
                        VatBases(System.Convert.ToInt32(row_documentos.IVA1)) += row_documentos.Base1
                        VatAmounts(System.Convert.ToInt32(row_documentos.IVA1)) += row_documentos.Importe_IVA1
                    End If
                    If row_documentos.Base2 <> 0 OrElse row_documentos.IVA2 <> 0 Then
                        VatRates(System.Convert.ToInt32(row_documentos.IVA2)) = row_documentos.IVA2
                        VatBases(System.Convert.ToInt32(row_documentos.IVA2)) += row_documentos.Base2
                        VatAmounts(System.Convert.ToInt32(row_documentos.IVA2)) += row_documentos.Importe_IVA2
                    End If
                    If row_documentos.Base3 <> 0 OrElse row_documentos.IVA3 <> 0 Then
                        VatRates(System.Convert.ToInt32(row_documentos.IVA3)) = row_documentos.IVA3
                        VatBases(System.Convert.ToInt32(row_documentos.IVA3)) += row_documentos.Base3
                        VatAmounts(System.Convert.ToInt32(row_documentos.IVA3)) += row_documentos.Importe_IVA3
                    End If
                    If row_documentos.Base4 <> 0 OrElse row_documentos.IVA4 <> 0 Then
                        VatRates(System.Convert.ToInt32(row_documentos.IVA4)) = row_documentos.IVA4
                        VatBases(System.Convert.ToInt32(row_documentos.IVA4)) += row_documentos.Base4
                        VatAmounts(System.Convert.ToInt32(row_documentos.IVA4)) += row_documentos.Importe_IVA4
                    End If
                    If row_documentos.Base5 <> 0 OrElse row_documentos.IVA5 <> 0 Then
                        VatRates(System.Convert.ToInt32(row_documentos.IVA5)) = row_documentos.IVA5
                        VatBases(System.Convert.ToInt32(row_documentos.IVA5)) += row_documentos.Base5
                        VatAmounts(System.Convert.ToInt32(row_documentos.IVA5)) += row_documentos.Importe_IVA5
                    End If

                    aplicar_cta_articulo = False
                    'igualmente que en facturacion version 4 esta aplicacion de la cuenta ordinaria la ha eliminado de aki.
                    If rserie.AplicarCtaPorArticulo Then
                        aplicar_cta_articulo = True
                    End If

                    'aplicar ctas por articulo
                    If aplicar_cta_articulo = True Then
                        GroupDocumentLinesByAccount(rserie, row_documentos.Terminal, row_documentos.Fecha_Sistema, row_documentos.Numero, instrucciones_configuracion, 0)
                    End If

                    'aplicar cta que no incluye propina
                    Mimporte_pagado = row_documentos.Propina
                    ' Mimporte_pagado was just set to this document's tip alone, not added to a
                    ' running sum, because the entry covers a single document.
                    _lastNumber = row_documentos.Numero.ToString

                    If aplicar_cta_articulo = True Then
                        CloseArticleAccountEntries()
                    End If

                    ' The same counter continues from the summary entries, so customer entries
                    ' follow them in numbering.
                    PostSalesEntries(Mfecha_Realpago_Agrupada, rserie, aplicar_cta_articulo, 0, contador_tickets, IDTerminal, Mfecha_Realpago, Mimporte_pagado, instrucciones_configuracion, 2, True, True, row_documentos.Codigo_Cliente)

                    contador_tickets = contador_tickets + 1

                    MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
                    SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

                    PendingMainRecord = ""
                    PendingSecondaryRecord = ""
                    ClearEntryTotals()

                    SalesAccountCodes = Nothing
                    SalesAccountTaxes = Nothing
                    SalesAccountBases = Nothing
                    _lastLineIndex = -1

                Next row_documentos
            End If
        Next index_fecha_general

        If Dq_Documentos_Cabecera.Rows.Count > 0 AndAlso Not SuppressBoundaryNotes Then
            Encabezado_Fecha = "**FINAL APUNTES DOCUMENTOS DE LA SERIE " & rserie.Serie & " DEL " & Textfecha_desde & " AL " & Textfecha_hasta & "**"
            WriteBoundaryNote(Encabezado_Fecha)
        End If

        ' Any pending text left over is written and all shared entry state is cleared, so the next
        ' series starts with empty totals.
        MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
        SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))

        PendingMainRecord = ""
        PendingSecondaryRecord = ""
        ClearEntryTotals()
        SalesAccountCodes = Nothing
        SalesAccountTaxes = Nothing
        SalesAccountBases = Nothing
        _lastLineIndex = -1

    End Sub

End Class
