Imports CapaDatos
Imports CapaUtil

Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Posts the whole entry in a fixed order: sales credits, VAT credits, tips, customer debit and
    ''' collection credit, then payment-form debits with commissions. entryNumber is passed ByVal,
    ''' so the increment below numbers this entry's lines only and does not reach the caller. The
    ''' mode value only matters for 0, 1 and 6. With any other mode, customerAccount stays "" and
    ''' the per-rate sales account stays "", and both are still used as account codes further down.
    ''' </summary>
    Private Sub PostSalesEntries(ByVal documentDate As Date, ByVal series As DsSeriesTpv.SeriesTpvRow, ByVal byAccount As Boolean, ByVal mode As Integer, ByVal entryNumber As Decimal, ByVal terminal As Decimal, ByVal invoiceDate As Date, ByVal tips As Decimal, ByVal cashData As JournalEntryMaintenance, ByVal rangeMode As Integer, ByVal useSeriesActivity As Boolean, Optional ByVal useCustomerAccount As Boolean = False, Optional ByVal customerId As Decimal = 0)

        Dim amountText As String
        Dim rateText As String
        Dim description As String
        Dim salesAccount As String
        Dim entryNumberText As String
        Dim customerAccount As String = ""
        Dim seriesReference As String = ""
        Dim invoiceCount As Decimal
        Dim fromNumber As Decimal = 0
        Dim toNumber As Decimal = 0
        Dim bridgeText As String = ""
        Dim department As String = ""
        Dim project As String = ""
        ' Slots 1 to 5 hold NIF, composed address, town, province and postcode in that order. Slot
        ' 0 is never filled or read.
        Dim customerData(0 To 5) As String
        Dim customerName As String = ""

        ' For example, a caller passing 41 gets every line of this entry numbered 42.
        entryNumber = entryNumber + 1

        ' Zero-pads the number to five digits, so 42 becomes "00042". PadLeft does not truncate,
        ' so a number of six or more digits is kept whole.
        entryNumberText = entryNumber.ToString.Trim.PadLeft(5, "0"c)

        ' For modes 0, 1 and 6 the series' customer bridge account is the default, right-aligned
        ' in 12 characters. Its name is the fixed bridge label, and the customer detail slots are
        ' blank.
        If mode = 0 Or mode = 1 Or mode = 6 Then
            customerAccount = series.Cta_Clientes.Trim.PadLeft(12, " "c)
            customerName = "Cuenta Puente Clientes"
            For a As Integer = 1 To 5
                customerData(a) = ""
            Next
            ' The customer's own account replaces the bridge account only when the caller asks for
            ' it and the series flag CtaClienteGeneral_Propia equals 2. In every other case the
            ' bridge account and blank details stay.
            If useCustomerAccount And series.CtaClienteGeneral_Propia = 2 Then
                Dim customer As New CustomerMaintenance(False, False, False, False, False)
                ' If Leer returns False, the bridge account, the bridge name and the blank details
                ' from above are kept. The account is still re-padded below.
                If customer.Leer(customerId) Then
                    customerAccount = customer.CustomerRow.Cuenta_PGC
                    customerName = customer.CustomerRow.Nombre_Fiscal
                    customerData(1) = customer.CustomerRow.Nif.Trim
                    ' The address is composed by the shared DireccionAComponer helper from the
                    ' street and the street number, not taken as a single field.
                    customerData(2) = CustomerMaintenance.DireccionAComponer(customer.CustomerRow.Direccion, customer.CustomerRow.Numero_SDO)
                    customerData(3) = customer.CustomerRow.Poblacion.Trim
                    customerData(4) = customer.CustomerRow.Provincia.Trim
                    customerData(5) = customer.CustomerRow.Codigo_Postal.Trim
                End If
                ' Cuenta_PGC from the customer row is not padded, so it is trimmed and
                ' right-aligned to 12 here. For example, "4300001" becomes five spaces followed by
                ' the seven digits, matching the width of the series accounts.
                customerAccount = customerAccount.Trim.PadLeft(12, " "c)
            End If
        End If

        ' seriesReference travels on every text line. parentAccount, taken from the series'
        ' SerieContaplus field, is set as CuentaPadreAuxiliar on every EntryLine built below.
        seriesReference = series.Serie
        Dim parentAccount As String
        parentAccount = series.SerieContaplus
        Dim ActividadCorrecta As String
        ' The activity value is set as Actividad on the sales, VAT and customer EntryLine rows. It
        ' is not set on the tips or payment rows. With useSeriesActivity it is the integer
        ' returned by SeriesGroupedTicketsCounter for the series code; otherwise it is the first
        ' invoice number text.
        If useSeriesActivity Then
            Dim activity As Integer
            activity = SeriesGroupedTicketsCounter(series.Serie)
            ActividadCorrecta = activity.ToString
        Else
            ActividadCorrecta = Me._firstNumber
        End If

        ' Department and project come from the cash header, trimmed once, and are copied onto
        ' every line of the entry.
        department = cashData.Cabecera.Cod_Departamento.Trim
        project = cashData.Cabecera.Proyecto.Trim

        ' Sales are credited in one of two ways. With byAccount False there is one credit per used
        ' VAT slot, and the account comes from the series. With byAccount True there is one credit
        ' per sales-account slot, each with its own account code. Either way, the VAT credits and
        ' the customer total that follow are still computed from the VAT slots.
        If byAccount = False Then

            ' A slot is skipped only when both base and rate are zero. A zero-rate slot with a
            ' base, such as exempt sales, is posted. So is a slot with a rate but a zero base,
            ' which gives a zero credit.
            For a As Integer = 0 To 99
                If Me.VatBases(a) = 0 And Me.VatRates(a) = 0 Then
                Else
                    ' The base is formatted by bDecPrecioParaTotal and right-aligned to 11
                    ' characters for the text output. The rate is zero-padded to five, so 21 gives
                    ' "00021" and the description reads "VENTAS 00021% Term.3" for terminal 3.
                    amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(Me.VatBases(a)).ToString
                    amountText = amountText.Trim.PadLeft(11, " "c)
                    rateText = Me.VatRates(a).ToString
                    rateText = rateText.Trim.PadLeft(5, "0"c)
                    ' When FlagCheckG is ticked and rangeMode is 2, the description shows the
                    ' invoice range instead, for example "F.S 100 AL F.S 250". The same rule is
                    ' repeated for the VAT and customer lines.
                    If FlagCheckG.Checked And rangeMode = 2 Then
                        description = "F.S " & Me._firstNumber.Trim & " AL F.S " & Me._lastNumber.Trim
                    Else
                        description = "VENTAS " & rateText & "% Term." & terminal.ToString
                    End If

                    ' Modes 0, 1 and 6 all take the series sales account. Cta_Ventas is padded
                    ' without a trim, so any surrounding spaces it carries remain inside the
                    ' 12-character field.
                    salesAccount = ""

                    If mode = 0 Then
                        salesAccount = series.Cta_Ventas.PadLeft(12, " "c)
                    End If
                    If mode = 1 Then
                        salesAccount = series.Cta_Ventas.PadLeft(12, " "c)
                    End If
                    If mode = 6 Then
                        salesAccount = series.Cta_Ventas.PadLeft(12, " "c)
                    End If

                    ' Routing used by every posting in this method. With SuppressBoundaryNotes
                    ' True, text lines and record objects are each produced if their own flag is
                    ' set, so the result can be both, one or neither. With it False, a single
                    ' WriteJournalEntry call is made, with "H" for credit here.
                    If Me.SuppressBoundaryNotes = True Then
                        If Me.WriteLinesEnabled = True Then
                            ' In AddAccountingLine the ninth and tenth arguments are the debit and
                            ' credit amounts. Here the debit is "0" and the base is the credit,
                            ' the same side as ImporteHaber on the record below.
                            ' WriteAccountRecord then registers the account with the name
                            ' "Ventas".
                            AddAccountingLine(documentDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, salesAccount, description, "0", amountText, "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(salesAccount, "Ventas", "", "", "", "", "", "", "", "", False, False, False)
                        End If
                        If Me.WriteRecordsEnabled = True Then
                            Dim lineRow As EntryLine = New EntryLine()
                            lineRow.TipoRegistro = "0"
                            lineRow.Departamento = department
                            lineRow.Proyecto = project
                            lineRow.NumeroAsiento = entryNumberText
                            ' With UseRangeDates, both the entry date and the invoice date are the
                            ' invoiceDate argument. Without it, the entry is dated documentDate
                            ' and the invoice date is the minimum date from zSQL.FechaMinima.
                            ' Every EntryLine in this method applies this pair of rules.
                            If Me.UseRangeDates Then
                                lineRow.FechaAsiento = invoiceDate
                            Else
                                lineRow.FechaAsiento = documentDate
                            End If
                            If Me.UseRangeDates Then
                                lineRow.FechaFactura = invoiceDate
                            Else
                                lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                            End If
                            lineRow.FechaDocumento = documentDate
                            lineRow.Cuenta = salesAccount
                            lineRow.Concepto = description
                            ' The record carries the raw decimal base, not the formatted text used
                            ' for the text line.
                            lineRow.ImporteHaber = Me.VatBases(a)
                            lineRow.CuentaPadreAuxiliar = parentAccount
                            lineRow.Actividad = ActividadCorrecta
                            AddEntryLine(lineRow)
                            Dim summaryRow As EntrySummary = New EntrySummary()
                            summaryRow.Cuenta = salesAccount
                            summaryRow.Nombre = "Ventas"
                            AddEntrySummary(summaryRow)
                        End If
                    Else
                        WriteJournalEntry(documentDate.ToString, invoiceDate.ToString, salesAccount, description, "H", amountText)
                    End If
                End If
            Next
        Else
            ' The bound is inclusive, so _lastLineIndex must be the index of the last filled slot.
            ' Here the value from SalesAccountTaxes takes the place of the rate in the "VENTAS
            ' ...%" description.
            For a As Integer = 0 To Me._lastLineIndex
                If Me.SalesAccountBases(a) = 0 And Me.SalesAccountTaxes(a) = 0 Then
                Else
                    amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(Me.SalesAccountBases(a)).ToString
                    amountText = amountText.Trim.PadLeft(11, " "c)
                    rateText = Me.SalesAccountTaxes(a).ToString
                    rateText = rateText.Trim.PadLeft(5, "0"c)
                    If FlagCheckG.Checked And rangeMode = 2 Then
                        description = "F.S " & Me._firstNumber.Trim & " AL F.S " & Me._lastNumber.Trim
                    Else
                        description = "VENTAS " & rateText & "% Term." & terminal.ToString
                    End If

                    salesAccount = ""
                    ' The account code comes from the slot itself and mode is not consulted. A
                    ' slot with a base but an empty code gets an account of 12 spaces.
                    salesAccount = Me.SalesAccountCodes(a).PadLeft(12, " "c)

                    If Me.SuppressBoundaryNotes = True Then
                        If Me.WriteLinesEnabled = True Then
                            AddAccountingLine(documentDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, salesAccount, description, "0", amountText, "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(salesAccount, "Ventas", "", "", "", "", "", "", "", "", False, False, False)
                        End If
                        If Me.WriteRecordsEnabled = True Then
                            Dim lineRow As EntryLine = New EntryLine()
                            lineRow.TipoRegistro = "0"
                            lineRow.Departamento = department
                            lineRow.Proyecto = project
                            lineRow.NumeroAsiento = entryNumberText
                            If Me.UseRangeDates Then
                                lineRow.FechaAsiento = invoiceDate
                            Else
                                lineRow.FechaAsiento = documentDate
                            End If
                            If Me.UseRangeDates Then
                                lineRow.FechaFactura = invoiceDate
                            Else
                                lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                            End If
                            lineRow.FechaDocumento = documentDate
                            lineRow.Cuenta = salesAccount
                            lineRow.Concepto = description
                            ' Credits the per-account base. The VAT on these sales is still posted
                            ' from the VAT slots further down.
                            lineRow.ImporteHaber = Me.SalesAccountBases(a)
                            lineRow.CuentaPadreAuxiliar = parentAccount
                            lineRow.Actividad = ActividadCorrecta
                            AddEntryLine(lineRow)
                            Dim summaryRow As EntrySummary = New EntrySummary()
                            summaryRow.Cuenta = salesAccount
                            summaryRow.Nombre = "Ventas"
                            AddEntrySummary(summaryRow)
                        End If
                    Else
                        WriteJournalEntry(documentDate.ToString, invoiceDate.ToString, salesAccount, description, "H", amountText)
                    End If
                End If
            Next
        End If

        Dim vatTypeText As String
        Dim multiVat As String
        Dim seriesText As String
        Dim partialSeries As String
        Dim vatAccount As String
        Dim accountDescription As String
        Dim vatBaseText As String
        Dim contaplusSeries As String
        ' vatCount counts the used VAT slots, using the same empty test as above. More than one
        ' used rate sets the marker to "C", otherwise " ". For example, slots at 21% and 10% give
        ' "C". The marker is passed as PSS on type "2" lines.
        Dim vatCount As Integer
        seriesText = ""
        multiVat = ""
        vatCount = 0
        For a As Integer = 0 To 99
            If Me.VatBases(a) = 0 And Me.VatRates(a) = 0 Then
            Else
                vatCount = vatCount + 1
            End If
        Next
        If vatCount > 1 Then
            multiVat = "C"
        Else
            multiVat = " "
        End If

        For a As Integer = 0 To 99
            If Me.VatBases(a) = 0 And Me.VatRates(a) = 0 Then
            Else
                ' The VAT type text is the fixed "0.00" for every VAT line.
                vatTypeText = "0.00"
                ' The VAT account is looked up by series code and rate. If no row is found, the
                ' account becomes " ". If the row's sales VAT account is blank, the account name
                ' is "IVA AL 0.00 %". Otherwise the name is built from the rate, for example "IVA
                ' AL 21%".
                Dim vatConfig As DsSeriesTpv.SeriesTpv_IvasPGCRow = FindSeriesVatAccounts(series.Serie, Me.VatRates(a))
                If vatConfig Is Nothing Then
                    vatAccount = " "
                    accountDescription = "IVA AL 0.00 %"
                Else
                    vatAccount = vatConfig.Cuenta_PGC_Ventas
                    If vatAccount.Trim = "" Then
                        accountDescription = "IVA AL 0.00 %"
                    Else
                        accountDescription = "IVA AL " & Me.VatRates(a).ToString & "%"
                    End If
                End If

                ' amountText now holds the VAT amount, which is the credit on this line. The base
                ' goes separately into vatBaseText below.
                amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(Me.VatAmounts(a)).ToString
                amountText = amountText.Trim.PadLeft(11, " "c)
                rateText = Me.VatRates(a).ToString
                rateText = rateText.Trim.PadLeft(5, "0"c)
                ' PadLeft(1) only guarantees at least one character, so an empty series code
                ' becomes a single space.
                contaplusSeries = series.SerieContaplus.Trim.PadLeft(1, " "c)
                seriesText = series.Serie.Trim.PadLeft(1, " "c)
                ' The first invoice number is passed as the partial-series value only when
                ' rangeMode is 1. For any other mode it is "".
                If rangeMode = 1 Then
                    partialSeries = Me._firstNumber
                Else
                    partialSeries = ""
                End If

                If FlagCheckG.Checked And rangeMode = 2 Then
                    description = "F.S " & Me._firstNumber.Trim & " AL F.S " & Me._lastNumber.Trim
                Else
                    description = "IVA " & rateText & "% Term." & terminal
                End If
                ' Non-numeric range bounds count as 0. invoiceCount is last minus first plus one,
                ' so 100 to 250 gives 151. With both bounds non-numeric the result is 1.
                If IsNumeric(Me._firstNumber) = False Then
                    fromNumber = 0
                Else
                    fromNumber = CDec(Me._firstNumber)
                End If
                If IsNumeric(Me._lastNumber) = False Then
                    toNumber = 0
                Else
                    toNumber = CDec(Me._lastNumber)
                End If
                invoiceCount = toNumber - fromNumber
                invoiceCount = invoiceCount + 1
                bridgeText = "Cuenta Puente Clientes"
                ' The account is padded only here, after its name was chosen. A " " from a failed
                ' lookup trims to "" and becomes 12 spaces.
                vatAccount = vatAccount.Trim.PadLeft(12, " "c)
                vatBaseText = CapaUtil.zDecimales.bDecPrecioParaTotal(Me.VatBases(a)).ToString
                vatBaseText = vatBaseText.Trim.PadLeft(11, " "c)

                ' There are two VAT line variants. With useSeriesActivity the line is record type
                ' "4" with PSS "B", and it carries the invoice count, the range bounds and the
                ' bridge label. Otherwise it is type "2" with the multi-rate marker, a count of
                ' "1" and blank bounds.
                If Me.SuppressBoundaryNotes = True Then
                    If Me.WriteLinesEnabled = True Then
                        If useSeriesActivity Then
                            ' Besides the VAT credit, this call passes the customer account, the
                            ' base text, the rate and the type. The two True flags here match
                            ' TipoActividad_IDP and AplicarIVA_A_VentaResto on the record below.
                            AddAccountingLine(documentDate.ToString, "4", department, project, entryNumberText, invoiceDate.ToString, vatAccount, description, "0", amountText, customerAccount, vatBaseText, Me.VatRates(a).ToString, vatTypeText, partialSeries, seriesReference, seriesText, True, True, "B", invoiceCount.ToString, Me._firstNumber, Me._lastNumber, "", bridgeText)
                            WriteAccountRecord(vatAccount, accountDescription, "", "", "", "", "", Me.VatRates(a).ToString, vatTypeText, "", True, False, True)
                        Else
                            AddAccountingLine(documentDate.ToString, "2", department, project, entryNumberText, invoiceDate.ToString, vatAccount, description, "0", amountText, customerAccount, vatBaseText, Me.VatRates(a).ToString, vatTypeText, partialSeries, seriesReference, seriesText, True, False, multiVat, "1", " ", " ", "", "")
                            WriteAccountRecord(vatAccount, accountDescription, "", "", "", "", "", Me.VatRates(a).ToString, vatTypeText, "", True, False, False)
                        End If
                    End If
                    If Me.WriteRecordsEnabled = True Then
                        If useSeriesActivity Then
                            Dim lineRow As EntryLine = New EntryLine()
                            lineRow.TipoRegistro = "4"
                            lineRow.Departamento = department
                            lineRow.Proyecto = project
                            lineRow.NumeroAsiento = entryNumberText
                            If Me.UseRangeDates Then
                                lineRow.FechaAsiento = invoiceDate
                            Else
                                lineRow.FechaAsiento = documentDate
                            End If
                            If Me.UseRangeDates Then
                                lineRow.FechaFactura = invoiceDate
                            Else
                                lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                            End If
                            lineRow.FechaDocumento = documentDate
                            lineRow.Cuenta = vatAccount
                            lineRow.Concepto = description
                            lineRow.ImporteHaber = Me.VatAmounts(a)
                            lineRow.NumeroFactura = customerAccount
                            lineRow.BaseImponible = Me.VatBases(a)
                            lineRow.PorcentajeIva = Me.VatRates(a)
                            lineRow.CuentaPadreAuxiliar = parentAccount
                            lineRow.Actividad = ActividadCorrecta
                            lineRow.TipoActividad_IDP = True
                            lineRow.AplicarIVA_A_VentaResto = True
                            lineRow.PSS = "B"
                            ' CInt throws OverflowException if the computed count does not fit in
                            ' an Integer.
                            lineRow.FraDesde = CInt(invoiceCount)
                            lineRow.FacDESDE = Me._firstNumber
                            lineRow.FacHASTA = Me._lastNumber
                            lineRow.Global2 = bridgeText
                            lineRow.SerieContaplus = contaplusSeries
                            AddEntryLine(lineRow)
                        Else
                            Dim lineRow As EntryLine = New EntryLine()
                            lineRow.TipoRegistro = "2"
                            lineRow.Departamento = department
                            lineRow.Proyecto = project
                            lineRow.NumeroAsiento = entryNumberText
                            If Me.UseRangeDates Then
                                lineRow.FechaAsiento = invoiceDate
                            Else
                                lineRow.FechaAsiento = documentDate
                            End If
                            If Me.UseRangeDates Then
                                lineRow.FechaFactura = invoiceDate
                            Else
                                lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                            End If
                            lineRow.FechaDocumento = documentDate
                            lineRow.Cuenta = vatAccount
                            lineRow.Concepto = description
                            lineRow.ImporteHaber = Me.VatAmounts(a)
                            lineRow.NumeroFactura = customerAccount
                            lineRow.BaseImponible = Me.VatBases(a)
                            lineRow.PorcentajeIva = Me.VatRates(a)
                            lineRow.Actividad = ActividadCorrecta
                            lineRow.CuentaPadreAuxiliar = parentAccount
                            lineRow.TipoActividad_IDP = True
                            lineRow.PSS = multiVat
                            lineRow.SerieContaplus = contaplusSeries
                            AddEntryLine(lineRow)
                        End If

                        ' One summary row for the VAT account is added for both variants. Its
                        ' Aplicar_A_VentaResto value follows useSeriesActivity.
                        Dim summaryRow As EntrySummary = New EntrySummary()
                        summaryRow.Cuenta = vatAccount
                        summaryRow.Nombre = accountDescription
                        summaryRow.PorcentajeIva = Me.VatRates(a)
                        summaryRow.Aplicar_A_VentaResto = useSeriesActivity
                        summaryRow.PorcentajeIva = True
                        AddEntrySummary(summaryRow)
                    End If
                Else
                    ' On the non-suppressed path, VAT is a single credit on the padded VAT
                    ' account.
                    WriteJournalEntry(documentDate.ToString, invoiceDate.ToString, vatAccount, description, "H", amountText)
                End If
            End If
        Next

        Dim tipsAccount As String
        tipsAccount = ""

        ' Tips are posted only when non-zero. They form a self-balancing pair: a credit to the
        ' series tips account and a debit of the same amount to the customer account. Tips are not
        ' part of the sales total computed further down.
        If tips <> 0 Then
            amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(tips).ToString
            amountText = amountText.Trim.PadLeft(11, " "c)
            description = "T. PROPINAS Term. " & terminal
            ' The tips account is trimmed and right-aligned to 12, like the other series accounts.
            tipsAccount = series.Cta_Propinas.Trim.PadLeft(12, " "c)
            If Me.SuppressBoundaryNotes = True Then
                If Me.WriteLinesEnabled = True Then
                    AddAccountingLine(documentDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, tipsAccount, description, "0", amountText, "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                    WriteAccountRecord(tipsAccount, "Propinas", "", "", "", "", "", "", "", "", False, False, False)
                End If
                If Me.WriteRecordsEnabled = True Then
                    Dim lineRow As EntryLine = New EntryLine()
                    lineRow.TipoRegistro = "0"
                    lineRow.Departamento = department
                    lineRow.Proyecto = project
                    lineRow.NumeroAsiento = entryNumberText
                    If Me.UseRangeDates Then
                        lineRow.FechaAsiento = invoiceDate
                    Else
                        lineRow.FechaAsiento = documentDate
                    End If
                    If Me.UseRangeDates Then
                        lineRow.FechaFactura = invoiceDate
                    Else
                        lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                    End If
                    lineRow.FechaDocumento = documentDate
                    lineRow.Cuenta = tipsAccount
                    lineRow.Concepto = description
                    lineRow.ImporteHaber = tips
                    lineRow.CuentaPadreAuxiliar = parentAccount
                    AddEntryLine(lineRow)
                    Dim summaryRow As EntrySummary = New EntrySummary()
                    summaryRow.Cuenta = tipsAccount
                    summaryRow.Nombre = "Propinas"
                    AddEntrySummary(summaryRow)
                End If
            Else
                WriteJournalEntry(documentDate.ToString, invoiceDate.ToString, tipsAccount, description, "H", amountText)
            End If
            description = "T. PROPINAS Term. " & terminal
            If Me.SuppressBoundaryNotes = True Then
                If Me.WriteLinesEnabled = True Then
                    ' amountText still holds the tips text formatted above. Here it sits in the
                    ' debit slot, the mirror of the tips credit.
                    AddAccountingLine(documentDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, customerAccount, description, amountText, "0", "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                    ' The customer details are passed here in NIF, address, town, province,
                    ' postcode order. WriteCustomerAccount below takes a different order: address,
                    ' postcode, town, province, NIF.
                    WriteAccountRecord(customerAccount, customerName, customerData(1), customerData(2), customerData(3), customerData(4), customerData(5), "", "", "", False, True, False)
                End If
                If Me.WriteRecordsEnabled = True Then
                    Dim lineRow As EntryLine = New EntryLine()
                    lineRow.TipoRegistro = "0"
                    lineRow.Departamento = department
                    lineRow.Proyecto = project
                    lineRow.NumeroAsiento = entryNumberText
                    If Me.UseRangeDates Then
                        lineRow.FechaAsiento = invoiceDate
                    Else
                        lineRow.FechaAsiento = documentDate
                    End If
                    If Me.UseRangeDates Then
                        lineRow.FechaFactura = invoiceDate
                    Else
                        lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                    End If
                    lineRow.FechaDocumento = documentDate
                    lineRow.Cuenta = customerAccount
                    lineRow.Concepto = description
                    ' The debit side gets the same raw tips amount that was credited to the tips
                    ' account.
                    lineRow.ImporteDebe = tips
                    lineRow.CuentaPadreAuxiliar = parentAccount
                    AddEntryLine(lineRow)
                    Dim summaryRow As EntrySummary = New EntrySummary()
                    summaryRow.Cuenta = customerAccount
                    summaryRow.Nombre = customerName
                    summaryRow.CodigoPostal = customerData(5)
                    summaryRow.Direccion = customerData(2)
                    summaryRow.Nif = customerData(1)
                    summaryRow.Poblacion = customerData(3)
                    summaryRow.Provincia = customerData(4)
                    summaryRow.EsCliente = True
                    AddEntrySummary(summaryRow)
                End If
            Else
                WriteJournalEntry(documentDate.ToString, invoiceDate.ToString, customerAccount, description, "D", amountText)
                WriteCustomerAccount(customerAccount, customerName, customerData(2), customerData(5), customerData(3), customerData(4), customerData(1))
            End If
        End If

        ' paymentTotal adds every payment-form slot, including zeros. salesTotal adds base plus
        ' VAT amount over the used VAT slots. For example, 100 at 21% (amount 21) and 50 at 10%
        ' (amount 5) give 176, which equals the 150 of sales credits plus 26 of VAT credits.
        Dim paymentTotal As Decimal = 0
        Dim salesTotal As Decimal
        salesTotal = 0
        For a As Integer = 0 To UBound(Me._paymentTotals)
            paymentTotal = paymentTotal + Me._paymentTotals(a)
        Next
        For a As Integer = 0 To 99
            If Me.VatBases(a) = 0 And Me.VatRates(a) = 0 Then
            Else
                salesTotal = salesTotal + Me.VatBases(a)
                salesTotal = salesTotal + Me.VatAmounts(a)
            End If
        Next
        ' The range description applies to the customer debit line. The plain terminal text is
        ' used otherwise.
        If FlagCheckG.Checked And rangeMode = 2 Then
            description = "F.S " & Me._firstNumber.Trim & " AL F.S " & Me._lastNumber.Trim
        Else
            description = "VENTAS DEL Term. " & terminal
        End If
        ' The payment text is reused below. CDec on it decides whether a collection credit is
        ' written at all, so a zero payment total produces no collection line.
        amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(paymentTotal).ToString
        amountText = amountText.Trim.PadLeft(11, " "c)
        Dim salesTotalText As String
        salesTotalText = CapaUtil.zDecimales.bDecPrecioParaTotal(salesTotal).ToString
        salesTotalText = salesTotalText.Trim.PadLeft(11, " "c)
        ' The collection date is the invoice date unless the cash header says to collect on the
        ' invoice date and the invoice date falls before the document date. In that case the later
        ' document date is used. For example, an invoice on the 3rd with a document on the 5th is
        ' collected on the 5th.
        Dim collectionDate As Date
        collectionDate = invoiceDate
        If cashData.Cabecera.FechaCobro_ComoFechaFra = True Then
            If invoiceDate < documentDate Then
                collectionDate = documentDate
            End If
        End If

        If Me.SuppressBoundaryNotes = True Then
            If Me.WriteLinesEnabled = True Then
                ' Debits the customer with the sales total. The collection credit that follows is
                ' dated collectionDate instead of documentDate.
                AddAccountingLine(documentDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, customerAccount, description, salesTotalText, "0", "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                WriteAccountRecord(customerAccount, customerName, customerData(1), customerData(2), customerData(3), customerData(4), customerData(5), "", "", "", False, True, False)
                ' This reassignment runs only when text lines are written. So when both flags are
                ' on, the EntryLine rows below also carry the plain terminal text; with only
                ' records enabled, they keep the range description when it applies.
                description = "VENTAS DEL Term. " & terminal
                If CDec(amountText) <> 0 Then
                    AddAccountingLine(collectionDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, customerAccount, description, "0", amountText, "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                    WriteAccountRecord(customerAccount, customerName, customerData(1), customerData(2), customerData(3), customerData(4), customerData(5), "", "", "", False, True, False)
                End If
            End If
            If Me.WriteRecordsEnabled = True Then
                Dim lineRow As EntryLine = New EntryLine()
                lineRow.TipoRegistro = "0"
                lineRow.Departamento = department
                lineRow.Proyecto = project
                lineRow.NumeroAsiento = entryNumberText
                If Me.UseRangeDates Then
                    lineRow.FechaAsiento = invoiceDate
                Else
                    lineRow.FechaAsiento = documentDate
                End If
                If Me.UseRangeDates Then
                    lineRow.FechaFactura = invoiceDate
                Else
                    lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                End If
                lineRow.FechaDocumento = documentDate
                lineRow.Cuenta = customerAccount
                lineRow.Concepto = description
                ' The debit is salesTotal, built only from the VAT slots. With byAccount True,
                ' this equals the per-account sales credits only if the two sets of slots agree.
                lineRow.ImporteDebe = salesTotal
                lineRow.CuentaPadreAuxiliar = parentAccount
                lineRow.Actividad = ActividadCorrecta
                AddEntryLine(lineRow)
                Dim summaryRow As EntrySummary = New EntrySummary()
                summaryRow.Cuenta = customerAccount
                summaryRow.Nombre = customerName
                summaryRow.CodigoPostal = customerData(5)
                summaryRow.Direccion = customerData(2)
                summaryRow.Nif = customerData(1)
                summaryRow.Poblacion = customerData(3)
                summaryRow.Provincia = customerData(4)
                summaryRow.EsCliente = True
                AddEntrySummary(summaryRow)
                ' The credit of what was collected gets its own EntryLine and summary row. Without
                ' UseRangeDates, it is dated collectionDate rather than documentDate.
                If CDec(amountText) <> 0 Then
                    Dim lineRow2 As EntryLine = New EntryLine()
                    lineRow2.TipoRegistro = "0"
                    lineRow2.Departamento = department
                    lineRow2.Proyecto = project
                    lineRow2.NumeroAsiento = entryNumberText
                    If Me.UseRangeDates Then
                        lineRow2.FechaAsiento = invoiceDate
                    Else
                        lineRow2.FechaAsiento = collectionDate
                    End If
                    If Me.UseRangeDates Then
                        lineRow2.FechaFactura = invoiceDate
                    Else
                        lineRow2.FechaFactura = CapaUtil.zSQL.FechaMinima()
                    End If
                    lineRow2.FechaDocumento = collectionDate
                    lineRow2.Cuenta = customerAccount
                    lineRow2.Concepto = description
                    lineRow2.ImporteHaber = paymentTotal
                    lineRow2.CuentaPadreAuxiliar = parentAccount
                    lineRow2.Actividad = ActividadCorrecta
                    AddEntryLine(lineRow2)
                    Dim summaryRow2 As EntrySummary = New EntrySummary()
                    summaryRow2.Cuenta = customerAccount
                    summaryRow2.Nombre = customerName
                    summaryRow2.CodigoPostal = customerData(5)
                    summaryRow2.Direccion = customerData(2)
                    summaryRow2.Nif = customerData(1)
                    summaryRow2.Poblacion = customerData(3)
                    summaryRow2.Provincia = customerData(4)
                    summaryRow2.EsCliente = True
                    AddEntrySummary(summaryRow2)
                End If
            End If
        Else
            ' On the non-suppressed path, the customer gets a "D" line for the sales total and,
            ' when there were payments, an "H" line for the collected total. The customer record
            ' is then written once.
            WriteJournalEntry(documentDate.ToString, invoiceDate.ToString, customerAccount, description, "D", salesTotalText)
            If CDec(amountText) <> 0 Then
                WriteJournalEntry(collectionDate.ToString, invoiceDate.ToString, customerAccount, description, "H", amountText)
            End If
            WriteCustomerAccount(customerAccount, customerName, customerData(2), customerData(5), customerData(3), customerData(4), customerData(1))
        End If

        Dim paymentMapper As New PaymentFormNames

        ' Each slot index is the payment-form code, looked up as text together with the terminal.
        ' Only slots with a non-zero total are posted. Each one debits its account and can add a
        ' commission pair.
        For a As Integer = 0 To UBound(Me._paymentTotals)
            If Me._paymentTotals(a) <> 0 Then
                Dim paymentCode As String
                paymentCode = a.ToString
                Dim paymentConfig As DsConfigPGC.Config_PGC_FormasPagoRow = JournalEntryMaintenance.FindPaymentForm(terminal.ToString, paymentCode)
                Dim paymentAccount As String
                Dim commissionAccount As String
                Dim hasCommission As Boolean
                Dim commissionRate As Decimal
                ' If there is no configuration row, or the row has a blank account, the account
                ' falls back to 10 spaces with no name and no commission. That fallback becomes 12
                ' spaces after the padding below.
                If paymentConfig Is Nothing Then
                    paymentAccount = "          "
                    accountDescription = ""
                    commissionAccount = ""
                    hasCommission = False
                    commissionRate = 0
                Else
                    paymentAccount = paymentConfig.Cuenta_PGC
                    If paymentAccount.Trim <> "" Then
                        ' The account name comes from FindPaymentMethod for the configured payment
                        ' form. The commission account is taken as configured, without padding.
                        accountDescription = PaymentFormNames.FindPaymentMethod(paymentConfig.Forma_Pago)
                        commissionAccount = paymentConfig.Cuenta_PGC_Comision
                        ' A non-zero Dto_Comision_Bancaria turns on the commission and is used as
                        ' a percentage.
                        If paymentConfig.Dto_Comision_Bancaria <> 0 Then
                            hasCommission = True
                            commissionRate = paymentConfig.Dto_Comision_Bancaria
                        Else
                            hasCommission = False
                            commissionRate = 0
                        End If
                    Else
                        paymentAccount = "          "
                        accountDescription = ""
                        commissionAccount = ""
                        hasCommission = False
                        commissionRate = 0
                    End If
                End If

                amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(Me._paymentTotals(a)).ToString
                amountText = amountText.Trim.PadLeft(11, " "c)
                ' rateText is reused to hold the payment name, right-padded to 10 characters,
                ' inside a description such as "T. <name> Term. 3".
                rateText = accountDescription.Trim.PadRight(10, " "c)
                description = "T. " & rateText & " Term. " & terminal
                paymentAccount = paymentAccount.Trim.PadLeft(12, " "c)
                ' This repeats the collection-date rule from above with the same inputs, so each
                ' payment line gets the same date as the customer collection credit.
                collectionDate = invoiceDate
                If cashData.Cabecera.FechaCobro_ComoFechaFra = True Then
                    If invoiceDate < documentDate Then
                        collectionDate = documentDate
                    End If
                End If

                If Me.SuppressBoundaryNotes = True Then
                    If Me.WriteLinesEnabled = True Then
                        ' Debits the payment account with this form's total. Together with the
                        ' collection credit to the customer, this moves what was collected from
                        ' the customer to the payment accounts.
                        AddAccountingLine(collectionDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, paymentAccount, description, amountText, "0", "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                        WriteAccountRecord(paymentAccount, accountDescription, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If Me.WriteRecordsEnabled = True Then
                        Dim lineRow As EntryLine = New EntryLine()
                        lineRow.TipoRegistro = "0"
                        lineRow.Departamento = department
                        lineRow.Proyecto = project
                        lineRow.NumeroAsiento = entryNumberText
                        If Me.UseRangeDates Then
                            lineRow.FechaAsiento = invoiceDate
                        Else
                            lineRow.FechaAsiento = collectionDate
                        End If
                        If Me.UseRangeDates Then
                            lineRow.FechaFactura = invoiceDate
                        Else
                            lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                        End If
                        lineRow.FechaDocumento = collectionDate
                        lineRow.Cuenta = paymentAccount
                        lineRow.Concepto = description
                        lineRow.ImporteDebe = Me._paymentTotals(a)
                        lineRow.CuentaPadreAuxiliar = parentAccount
                        AddEntryLine(lineRow)
                        Dim summaryRow As EntrySummary = New EntrySummary()
                        summaryRow.Cuenta = paymentAccount
                        summaryRow.Nombre = accountDescription
                        AddEntrySummary(summaryRow)
                    End If
                Else
                    WriteJournalEntry(collectionDate.ToString, invoiceDate.ToString, paymentAccount, description, "D", amountText)
                End If

                If hasCommission = True Then
                    Dim commissionAmount As Decimal
                    ' The commission is the total times the rate divided by 100, so 200 at 1.5
                    ' gives 3. It is posted as a debit to the commission account and an equal
                    ' credit to the payment account, which leaves that account with a net debit of
                    ' 197.
                    commissionAmount = Me._paymentTotals(a) * commissionRate / 100
                    amountText = CapaUtil.zDecimales.bDecPrecioParaTotal(commissionAmount).ToString
                    amountText = amountText.Trim.PadLeft(11, " "c)
                    description = "COMISIÓN BANCARIA " & terminal
                    If Me.SuppressBoundaryNotes = True Then
                        If Me.WriteLinesEnabled = True Then
                            AddAccountingLine(collectionDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, commissionAccount, description, amountText, "0", "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                            ' For both commission lines the account name passed is the commission
                            ' description, not the payment-form name.
                            WriteAccountRecord(commissionAccount, description, "", "", "", "", "", "", "", "", False, False, False)
                            AddAccountingLine(collectionDate.ToString, "0", department, project, entryNumberText, invoiceDate.ToString, paymentAccount, description, "0", amountText, "", "", "", "", "", seriesReference, " ", False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(paymentAccount, description, "", "", "", "", "", "", "", "", False, False, False)
                        End If
                        If Me.WriteRecordsEnabled = True Then
                            Dim lineRow As EntryLine = New EntryLine()
                            lineRow.TipoRegistro = "0"
                            lineRow.Departamento = department
                            lineRow.Proyecto = project
                            lineRow.NumeroAsiento = entryNumberText
                            If Me.UseRangeDates Then
                                lineRow.FechaAsiento = invoiceDate
                            Else
                                lineRow.FechaAsiento = collectionDate
                            End If
                            If Me.UseRangeDates Then
                                lineRow.FechaFactura = invoiceDate
                            Else
                                lineRow.FechaFactura = CapaUtil.zSQL.FechaMinima()
                            End If
                            lineRow.FechaDocumento = collectionDate
                            lineRow.Cuenta = commissionAccount
                            lineRow.Concepto = description
                            lineRow.ImporteDebe = commissionAmount
                            lineRow.CuentaPadreAuxiliar = parentAccount
                            AddEntryLine(lineRow)
                            Dim lineRow2 As EntryLine = New EntryLine()
                            lineRow2.TipoRegistro = "0"
                            lineRow2.Departamento = department
                            lineRow2.Proyecto = project
                            lineRow2.NumeroAsiento = entryNumberText
                            If Me.UseRangeDates Then
                                lineRow2.FechaAsiento = invoiceDate
                            Else
                                lineRow2.FechaAsiento = collectionDate
                            End If
                            If Me.UseRangeDates Then
                                lineRow2.FechaFactura = invoiceDate
                            Else
                                lineRow2.FechaFactura = CapaUtil.zSQL.FechaMinima()
                            End If
                            lineRow2.FechaDocumento = collectionDate
                            lineRow2.Cuenta = paymentAccount
                            lineRow2.Concepto = description
                            ' The credit to the payment account offsets the commission debit
                            ' above, so the pair adds nothing to the entry's balance.
                            lineRow2.ImporteHaber = commissionAmount
                            lineRow2.CuentaPadreAuxiliar = parentAccount
                            AddEntryLine(lineRow2)
                            Dim summaryRow As EntrySummary = New EntrySummary()
                            summaryRow.Cuenta = commissionAccount
                            summaryRow.Nombre = description
                            AddEntrySummary(summaryRow)
                            Dim summaryRow2 As EntrySummary = New EntrySummary()
                            summaryRow2.Cuenta = paymentAccount
                            summaryRow2.Nombre = description
                            AddEntrySummary(summaryRow2)
                        End If
                    Else
                        ' On the non-suppressed path the commission is the same pair: "D" on the
                        ' commission account and "H" on the payment account.
                        WriteJournalEntry(collectionDate.ToString, invoiceDate.ToString, commissionAccount, description, "D", amountText)
                        WriteJournalEntry(collectionDate.ToString, invoiceDate.ToString, paymentAccount, description, "H", amountText)
                    End If
                End If
            End If
        Next

    End Sub

End Class
