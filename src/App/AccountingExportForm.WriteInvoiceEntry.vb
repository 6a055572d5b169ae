' Builds the accounting entry for one invoice: a debit to the customer for the invoice total,
' credits to the sales accounts and to each VAT account, and, when there are tips, a matching
' debit and credit for them. All lines share one entry number, department and project. The data
' comes from the parameters and from form state: the VatBases, VatRates and VatAmounts arrays with
' 100 slots each, the SalesAccountBases, SalesAccountTaxes and SalesAccountCodes arrays,
' DocumentNumber and _firstNumber. SuppressBoundaryNotes picks the output route. When it is set,
' lines go through AddAccountingLine and WriteAccountRecord if WriteLinesEnabled is set, and
' through EntryLine and EntrySummary records if WriteRecordsEnabled is set. When it is not set,
' each line goes through WriteJournalEntry with "D" or "H".
Imports CapaUtil
Imports CapaUtil.zDecimales

Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' rSerie supplies the series code, SerieContaplus, the tips account and the single sales
    ''' account. bAgrupado chooses between crediting that one sales account per VAT slot and
    ''' crediting a separate sales account per line slot.
    ''' </summary>
    Private Sub WriteInvoiceEntry(ByVal dFecha As Date, ByVal rSerie As CapaDatos.DsSeriesTpv.SeriesTpvRow,
                                  ByVal bAgrupado As Boolean, ByVal nLineas As Integer,
                                  ByVal nAsiento As Decimal, ByVal nLinea As Decimal, ByVal dFechaAsiento As Date, ByVal nPropinas As Decimal,
                                  ByVal oAsiento As JournalEntryMaintenance, ByVal nCliente As Decimal, ByVal nTotal As Decimal)
        '---------------------------------------------------------------------------------------------
        'Apuntes de un asiento contable
        '---------------------------------------------------------------------------------------------

        Dim sImporte As String
        Dim sDn As String
        Dim mVentas As String
        Dim sAsiento As String
        Dim sCliente As String = ""
        Dim sSerieFactura As String = ""
        ' Only Leer and CustomerRow are used on this instance; the five constructor flags are all
        ' False here.
        Dim wCliente As New CustomerMaintenance(False, False, False, False, False)
        Dim sNomCliente As String
        ' Slots 1 to 5 hold the NIF, the composed address, the town, the province and the postal
        ' code, in that order; slot 0 is never assigned.
        Dim sTcli(5) As String
        Dim sNifFactura As String = ""
        Dim sFacturasECC As String = ""
        Dim sPeriodoIvas As String = ""

        'Datos de la contrapartida
        Dim sDepartamento As String = ""
        Dim sProyecto As String = ""

        ' nAsiento is passed ByVal, so the increment is local and the caller's counter does not
        ' change; for example 41 becomes 42, which becomes "00042". PadLeft never truncates, so
        ' 123456 keeps all six digits.
        nAsiento = nAsiento + 1
        sAsiento = nAsiento.ToString.Trim.PadLeft(5, "0"c)

        sSerieFactura = rSerie.Serie
        Dim sSerieContaplus As String = rSerie.SerieContaplus
        ' The department code is trimmed but the project is passed as read.
        sDepartamento = oAsiento.Cabecera.Cod_Departamento.Trim
        sProyecto = oAsiento.Cabecera.Proyecto

        Dim sConcepto As String
        Dim sPropinaAContabilizar As String
        Dim sRecargo As String
        Dim sIva As String
        Dim sBaseImponible As String
        Dim sSerieIva As String
        Dim sNumeroDocumento As String
        Dim sDescIva As String
        Dim rIva As CapaDatos.DsSeriesTpv.SeriesTpv_IvasPGCRow
        Dim wContadorIvas As Integer

        ' When the lookup fails, the entry still goes out under the name "Clientes Varios", with
        ' an empty account and empty address parts.
        If wCliente.Leer(nCliente) Then
            sCliente = wCliente.CustomerRow.Cuenta_PGC
            sNomCliente = wCliente.CustomerRow.Nombre_Fiscal
            sTcli(1) = wCliente.CustomerRow.Nif.Trim
            sTcli(2) = CustomerMaintenance.DireccionAComponer(wCliente.CustomerRow.Direccion, wCliente.CustomerRow.Numero_SDO)
            sTcli(3) = wCliente.CustomerRow.Poblacion.Trim
            sTcli(4) = wCliente.CustomerRow.Provincia.Trim
            sTcli(5) = wCliente.CustomerRow.Codigo_Postal.Trim
        Else
            sCliente = ""
            sNomCliente = "Clientes Varios"

            For z As Integer = 1 To 5
                sTcli(z) = ""
            Next
        End If

        ' Accounts are right-aligned in 12 characters, so "4300001" becomes "     4300001". An
        ' empty account becomes twelve spaces, and longer codes stay whole.
        sCliente = sCliente.Trim.PadLeft(12, " "c)

        ' The NIF and name are kept apart because only the VAT line passes them on as invoice
        ' data.
        sNifFactura = sTcli(1)
        sFacturasECC = sNomCliente

        ' Text amounts are the formatted value right-aligned in 11 characters. The record route
        ' instead uses the raw Decimal (nTotal, VatBases and so on).
        sImporte = bDecPrecioParaTotal(nTotal).ToString
        sImporte = sImporte.Trim.PadLeft(11, " "c)

        ' sDn is the description for the text routes, and sConcepto is the bracketed form stored
        ' on EntryLine records.
        sDn = "FRA. " & Me.DocumentNumber
        sConcepto = "FRA. [" & Me.DocumentNumber & "]"

        If Me.SuppressBoundaryNotes Then
            'Cargo del total de la factura al cliente
            If Me.WriteLinesEnabled Then
                ' Here the amount is the ninth argument and "0" the tenth. The credit lines
                ' further down swap them, so the position alone sets the side.
                AddAccountingLine(dFecha.ToString, "0", sDepartamento, sProyecto, sAsiento, dFechaAsiento.ToString, sCliente, sDn, sImporte, "0", "", "", "", "", "", sSerieFactura, " ", False, False, " ", "1", " ", " ", "", "")
                ' The customer account record is written again for every customer line, including
                ' the tips debit below.
                WriteAccountRecord(sCliente, sNomCliente, sTcli(1), sTcli(2), sTcli(3), sTcli(4), sTcli(5), "", "", "", False, True, False)
            End If

            If Me.WriteRecordsEnabled Then
                ' Each EntryLine repeats the entry number, department and project, so every line
                ' of the invoice groups under the same entry.
                Dim oX As New EntryLine
                oX.Empresa = "0"
                oX.Departamento = sDepartamento
                oX.Proyecto = sProyecto
                oX.NumeroAsiento = sAsiento

                ' With UseRangeDates set, both the operation date and the entry date take
                ' dFechaAsiento. Otherwise the operation date is dFecha and the entry date is the
                ' minimum date from zSQL.
                If Me.UseRangeDates Then
                    oX.FechaOperacion = dFechaAsiento
                Else
                    oX.FechaOperacion = dFecha
                End If

                If Me.UseRangeDates Then
                    oX.FechaAsiento = dFechaAsiento
                Else
                    oX.FechaAsiento = CapaUtil.zSQL.FechaMinima()
                End If

                oX.Fecha = dFecha
                oX.Cuenta = sCliente
                oX.Concepto = sConcepto
                oX.ImporteDebe = nTotal
                oX.SerieContaplus = sSerieContaplus
                AddEntryLine(oX)

                ' The summary describes the account rather than the movement, and EsCliente marks
                ' it as a customer account with its address data.
                Dim oX1 As New EntrySummary
                oX1.Cuenta = sCliente
                oX1.Nombre = sNomCliente
                oX1.CodigoPostal = sTcli(5)
                oX1.Direccion = sTcli(2)
                oX1.Nif = sTcli(1)
                oX1.Poblacion = sTcli(3)
                oX1.Provincia = sTcli(4)
                oX1.EsCliente = True
                AddEntrySummary(oX1)
            End If

        Else
            ' On the legacy route the customer record takes its address parts in a different
            ' order: address, postal code, town, province, then NIF.
            WriteJournalEntry(dFecha.ToString, dFechaAsiento.ToString, sCliente, sDn, "D", sImporte)
            WriteCustomerAccount(sCliente, sNomCliente, sTcli(2), sTcli(5), sTcli(3), sTcli(4), sTcli(1))
        End If

        'Controlar si hay propinas
        sPropinaAContabilizar = ""

        ' Tips are debited to the customer on top of the total and credited to the series tips
        ' account near the end of the method.
        If nPropinas <> 0 Then
            sImporte = bDecPrecioParaTotal(nPropinas).ToString
            sImporte = sImporte.Trim.PadLeft(11, " "c)

            sDn = "PROPINA " & Me.DocumentNumber
            ' The series is padded right to 2 and the number left to 8. For example, series "A"
            ' and number "123" give "PROPINA [A      123]".
            sConcepto = "PROPINA [" & rSerie.Serie.Trim.PadRight(2, " "c) & Me._firstNumber.Trim.PadLeft(8, " "c) & "]"
            ' This value is only used by the credit block further down, which recomputes it the
            ' same way.
            sPropinaAContabilizar = rSerie.Cta_Propinas.Trim.PadLeft(12, " "c)

            If Me.SuppressBoundaryNotes Then
                If Me.WriteLinesEnabled Then
                    ' This is the same call as the total's debit line except for the amount and
                    ' description, so the text output has two customer debits.
                    AddAccountingLine(dFecha.ToString, "0", sDepartamento, sProyecto, sAsiento, dFechaAsiento.ToString, sCliente, sDn, sImporte, "0", "", "", "", "", "", sSerieFactura, " ", False, False, " ", "1", " ", " ", "", "")
                    WriteAccountRecord(sCliente, sNomCliente, sTcli(1), sTcli(2), sTcli(3), sTcli(4), sTcli(5), "", "", "", False, True, False)
                End If

                If Me.WriteRecordsEnabled Then
                    Dim oX As New EntryLine
                    oX.Empresa = "0"
                    oX.Departamento = sDepartamento
                    oX.Proyecto = sProyecto
                    oX.NumeroAsiento = sAsiento

                    If Me.UseRangeDates Then
                        oX.FechaOperacion = dFechaAsiento
                    Else
                        oX.FechaOperacion = dFecha
                    End If

                    If Me.UseRangeDates Then
                        oX.FechaAsiento = dFechaAsiento
                    Else
                        oX.FechaAsiento = CapaUtil.zSQL.FechaMinima()
                    End If

                    oX.Fecha = dFecha
                    oX.Cuenta = sCliente
                    oX.Concepto = sConcepto
                    oX.ImporteDebe = nPropinas
                    oX.SerieContaplus = sSerieContaplus
                    AddEntryLine(oX)

                    Dim oX1 As New EntrySummary
                    oX1.Cuenta = sCliente
                    oX1.Nombre = sNomCliente
                    oX1.CodigoPostal = sTcli(5)
                    oX1.Direccion = sTcli(2)
                    oX1.Nif = sTcli(1)
                    oX1.Poblacion = sTcli(3)
                    oX1.Provincia = sTcli(4)
                    oX1.EsCliente = True
                    AddEntrySummary(oX1)
                End If

            Else
                WriteJournalEntry(dFecha.ToString, dFechaAsiento.ToString, sCliente, sDn, "D", sImporte)
            End If
        End If

        '**************************************************
        'Con las cuentas de Ventas
        If Not bAgrupado Then
            For i As Integer = 0 To 99
                ' A slot counts as used when its base or its rate is nonzero. A slot with a rate
                ' of 21 and a base of 0 still writes a sales line of zero.
                If Me.VatBases(i) <> 0 OrElse Me.VatRates(i) <> 0 Then

                    'El detalle de cada línea del ingreso del código
                    sImporte = bDecPrecioParaTotal(Me.VatBases(i)).ToString
                    sImporte = sImporte.Trim.PadLeft(11, " "c)

                    sDn = "FRA. " & Me.DocumentNumber
                    sConcepto = "FRA. [" & Me.DocumentNumber & "]"

                    mVentas = ""
                    ' Cta_Ventas is not trimmed before padding, unlike the customer and VAT
                    ' accounts, so any surrounding spaces stay inside the 12 characters.
                    mVentas = rSerie.Cta_Ventas.PadLeft(12, " "c)

                    If Me.SuppressBoundaryNotes Then
                        If Me.WriteLinesEnabled Then
                            ' The amount is in the tenth argument (credit) and "0" in the ninth.
                            ' The seventeenth argument is an empty string here but a single space
                            ' on the customer lines.
                            AddAccountingLine(dFecha.ToString, "0", sDepartamento, sProyecto, sAsiento, dFechaAsiento.ToString, mVentas, sDn, "0", sImporte, "", "", "", "", "", sSerieFactura, "", False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(mVentas, "Ventas", "", "", "", "", "", "", "", "", False, False, False)
                        End If

                        If Me.WriteRecordsEnabled Then
                            Dim oX As New EntryLine
                            oX.Empresa = "0"
                            oX.Departamento = sDepartamento
                            oX.Proyecto = sProyecto
                            oX.NumeroAsiento = sAsiento

                            If Me.UseRangeDates Then
                                oX.FechaOperacion = dFechaAsiento
                            Else
                                oX.FechaOperacion = dFecha
                            End If

                            If Me.UseRangeDates Then
                                oX.FechaAsiento = dFechaAsiento
                            Else
                                oX.FechaAsiento = CapaUtil.zSQL.FechaMinima()
                            End If

                            oX.Fecha = dFecha
                            oX.Cuenta = mVentas
                            oX.Concepto = sConcepto
                            ' Credits fill ImporteHaber and leave ImporteDebe unset, the reverse
                            ' of the customer lines.
                            oX.ImporteHaber = Me.VatBases(i)
                            oX.SerieContaplus = sSerieContaplus
                            AddEntryLine(oX)

                            Dim oX1 As New EntrySummary
                            oX1.Cuenta = mVentas
                            oX1.Nombre = "Ventas"
                            AddEntrySummary(oX1)
                        End If
                    Else
                        ' "H" marks the credit side on the journal route.
                        WriteJournalEntry(dFecha.ToString, dFechaAsiento.ToString, mVentas, sDn, "H", sImporte)
                    End If
                End If
            Next

        Else
            ' _lastLineIndex is inclusive. If it is below 0, no sales lines are written in grouped
            ' mode.
            For i As Integer = 0 To Me._lastLineIndex
                ' SalesAccountTaxes only decides whether the slot is used; the amount credited is
                ' always the base.
                If Me.SalesAccountBases(i) <> 0 OrElse Me.SalesAccountTaxes(i) <> 0 Then

                    'El detalle de cada línea del ingreso del código
                    sImporte = bDecPrecioParaTotal(Me.SalesAccountBases(i)).ToString
                    sImporte = sImporte.Trim.PadLeft(11, " "c)

                    sDn = "FRA. " & Me.DocumentNumber
                    sConcepto = "FRA. [" & Me.DocumentNumber & "]"

                    mVentas = ""
                    ' As with Cta_Ventas, the code is padded without trimming.
                    mVentas = Me.SalesAccountCodes(i).PadLeft(12, " "c)

                    If Me.SuppressBoundaryNotes Then
                        If Me.WriteLinesEnabled Then
                            AddAccountingLine(dFecha.ToString, "0", sDepartamento, sProyecto, sAsiento, dFechaAsiento.ToString, mVentas, sDn, "0", sImporte, "", "", "", "", "", sSerieFactura, "", False, False, " ", "1", " ", " ", "", "")
                            WriteAccountRecord(mVentas, "Ventas", "", "", "", "", "", "", "", "", False, False, False)
                        End If

                        If Me.WriteRecordsEnabled Then
                            Dim oX As New EntryLine
                            oX.Empresa = "0"
                            oX.Departamento = sDepartamento
                            oX.Proyecto = sProyecto
                            oX.NumeroAsiento = sAsiento

                            If Me.UseRangeDates Then
                                oX.FechaOperacion = dFechaAsiento
                            Else
                                oX.FechaOperacion = dFecha
                            End If

                            If Me.UseRangeDates Then
                                oX.FechaAsiento = dFechaAsiento
                            Else
                                oX.FechaAsiento = CapaUtil.zSQL.FechaMinima()
                            End If

                            oX.Fecha = dFecha
                            oX.Cuenta = mVentas
                            oX.Concepto = sConcepto
                            oX.ImporteHaber = Me.SalesAccountBases(i)
                            oX.SerieContaplus = sSerieContaplus
                            AddEntryLine(oX)

                            Dim oX1 As New EntrySummary
                            oX1.Cuenta = mVentas
                            oX1.Nombre = "Ventas"
                            AddEntrySummary(oX1)
                        End If
                    Else
                        WriteJournalEntry(dFecha.ToString, dFechaAsiento.ToString, mVentas, sDn, "H", sImporte)
                    End If
                End If
            Next
        End If

        '*************************************
        'Contabilizar cada base Imponible y cuota de IVA con su tipo de impuesto
        sSerieIva = ""
        ' The same "used" test as the VAT loop below decides the flag. It is "C" only when more
        ' than one slot is used; for example, bases at 10% and 21% give a count of 2.
        wContadorIvas = 0

        For h As Integer = 0 To 99
            If Me.VatBases(h) <> 0 OrElse Me.VatRates(h) <> 0 Then
                wContadorIvas = wContadorIvas + 1
            End If
        Next

        If wContadorIvas > 1 Then
            sPeriodoIvas = "C"
        Else
            sPeriodoIvas = " "
        End If

        '*** Contabilizar el IVA de cada una de las ventas ***
        For h As Integer = 0 To 99

            If Me.VatBases(h) <> 0 OrElse Me.VatRates(h) <> 0 Then

                sRecargo = "0.00"
                ' The VAT account is looked up by series code and rate. When nothing is found, the
                ' account is blank and the description is "IVA AL 0.00 %".
                rIva = FindSeriesVatAccounts(rSerie.Serie, Me.VatRates(h))

                If rIva Is Nothing Then
                    sIva = " "
                    sDescIva = "IVA AL 0.00 %"
                Else
                    sIva = rIva.Cuenta_PGC_Ventas
                    If sIva.Trim = "" Then
                        sDescIva = "IVA AL 0.00 %"
                    Else
                        ' CStr follows the current culture, so a rate of 21 gives "IVA AL 21%",
                        ' while 10.5 may be written with a comma as the decimal separator.
                        sDescIva = "IVA AL " & CStr(Me.VatRates(h)) & "%"
                    End If
                End If

                'Cuota del IVA
                sImporte = bDecPrecioParaTotal(Me.VatAmounts(h)).ToString
                sImporte = sImporte.Trim.PadLeft(11, " "c)

                ' The trim-then-PadLeft(1) pair only changes an empty SerieContaplus into a single
                ' space. The result feeds EntryLine.SerieIva, while the text route gets the series
                ' code in sSerieIva.
                Dim sAsiento1 As String = rSerie.SerieContaplus.Trim.PadLeft(1, " "c)
                sSerieIva = rSerie.Serie.Trim.PadLeft(1, " "c)
                ' The VAT line's document number is the first document number, not DocumentNumber.
                sNumeroDocumento = Me._firstNumber

                'Para cada línea contabilizar el detalle del tipo IVA
                sDn = "FRA. " & Me.DocumentNumber
                sConcepto = "FRA. [" & Me.DocumentNumber & "]"

                ' The padding is applied after the description is chosen, so a missing account " "
                ' trims to empty and ends up as twelve spaces.
                sIva = sIva.Trim.PadLeft(12, " "c)

                'Base imponible
                sBaseImponible = bDecPrecioParaTotal(Me.VatBases(h)).ToString
                sBaseImponible = sBaseImponible.Trim.PadLeft(11, " "c)

                ' Only the VAT quota is posted as the amount; the base travels alongside as a tax
                ' detail and is not posted as a separate line.
                If Me.SuppressBoundaryNotes Then
                    If Me.WriteLinesEnabled Then
                        ' Of the AddAccountingLine calls in this method, only this one passes "1"
                        ' as the second argument and True as the eighteenth. It also carries the
                        ' customer as counterparty, the base, the rate, the surcharge "0.00", the
                        ' document number, the period flag, the NIF and the name.
                        AddAccountingLine(dFecha.ToString, "1", sDepartamento, sProyecto, sAsiento, dFechaAsiento.ToString, sIva, sDn, "0", sImporte, sCliente, sBaseImponible, Me.VatRates(h).ToString, sRecargo, sNumeroDocumento, sSerieFactura, sSerieIva, True, False, sPeriodoIvas, "1", " ", " ", sNifFactura, sFacturasECC)
                        ' The account record for a VAT account carries the rate and surcharge, and
                        ' it is the only call with True as the eleventh argument.
                        WriteAccountRecord(sIva, sDescIva, "", "", "", "", "", Me.VatRates(h).ToString, sRecargo, "", True, False, False)
                    End If

                    If Me.WriteRecordsEnabled Then
                        Dim oX As New EntryLine
                        oX.Empresa = "0"
                        oX.Departamento = sDepartamento
                        oX.Proyecto = sProyecto
                        oX.NumeroAsiento = sAsiento

                        If Me.UseRangeDates Then
                            oX.FechaOperacion = dFechaAsiento
                        Else
                            oX.FechaOperacion = dFecha
                        End If

                        If Me.UseRangeDates Then
                            oX.FechaAsiento = dFechaAsiento
                        Else
                            oX.FechaAsiento = CapaUtil.zSQL.FechaMinima()
                        End If

                        oX.Fecha = dFecha
                        oX.Cuenta = sIva
                        oX.Concepto = sConcepto
                        oX.ImporteHaber = Me.VatAmounts(h)
                        ' The counterparty links the VAT line back to the customer account debited
                        ' at the top of the entry.
                        oX.Contrapartida = sCliente
                        oX.BaseImponible = Me.VatBases(h)
                        oX.PorcentajeIva = Me.VatRates(h)
                        oX.NumeroDocumento = sNumeroDocumento
                        oX.SerieContaplus = sSerieContaplus
                        oX.EsApunteIva = True
                        oX.IndicadorIvas = sPeriodoIvas
                        oX.Nif = sNifFactura
                        oX.NombreFactura = sFacturasECC
                        oX.SerieIva = sAsiento1
                        AddEntryLine(oX)

                        ' The VAT summary stores the rate and is flagged EsIva, where the sales
                        ' and tips summaries carry only account and name.
                        Dim oX1 As New EntrySummary
                        oX1.Cuenta = sIva
                        oX1.Nombre = sDescIva
                        oX1.PorcentajeIva = Me.VatRates(h)
                        oX1.EsIva = True
                        AddEntrySummary(oX1)
                    End If
                Else
                    ' The journal route writes only the quota amount; the base, rate and
                    ' counterparty are not passed.
                    WriteJournalEntry(dFecha.ToString, dFechaAsiento.ToString, sIva, sDn, "H", sImporte)
                End If
            End If

        Next

        'Controlar si hay propinas
        If nPropinas <> 0 Then
            sImporte = bDecPrecioParaTotal(nPropinas).ToString
            sImporte = sImporte.Trim.PadLeft(11, " "c)

            ' This description says "PROPINAS", while the matching debit used "PROPINA".
            sDn = "PROPINAS " & Me.DocumentNumber
            sConcepto = "PROPINA [" & rSerie.Serie.Trim.PadRight(2, " "c) & Me._firstNumber.Trim.PadLeft(8, " "c) & "]"
            sPropinaAContabilizar = rSerie.Cta_Propinas.Trim.PadLeft(12, " "c)

            If Me.SuppressBoundaryNotes Then
                If Me.WriteLinesEnabled Then
                    ' The tips line is credited to the series tips account with the customer
                    ' fields left empty, unlike the VAT line.
                    AddAccountingLine(dFecha.ToString, "0", sDepartamento, sProyecto, sAsiento, dFechaAsiento.ToString, sPropinaAContabilizar, sDn, "0", sImporte, "", "", "", "", "", sSerieFactura, "", False, False, " ", "1", " ", " ", "", "")
                    WriteAccountRecord(sPropinaAContabilizar, "Propinas", "", "", "", "", "", "", "", "", False, False, False)
                End If

                If Me.WriteRecordsEnabled Then
                    Dim oX As New EntryLine
                    oX.Empresa = "0"
                    oX.Departamento = sDepartamento
                    oX.Proyecto = sProyecto
                    oX.NumeroAsiento = sAsiento

                    If Me.UseRangeDates Then
                        oX.FechaOperacion = dFechaAsiento
                    Else
                        oX.FechaOperacion = dFecha
                    End If

                    If Me.UseRangeDates Then
                        oX.FechaAsiento = dFechaAsiento
                    Else
                        oX.FechaAsiento = CapaUtil.zSQL.FechaMinima()
                    End If

                    oX.Fecha = dFecha
                    oX.Cuenta = sPropinaAContabilizar
                    oX.Concepto = sConcepto
                    oX.ImporteHaber = nPropinas
                    oX.SerieContaplus = sSerieContaplus
                    AddEntryLine(oX)

                    Dim oX1 As New EntrySummary
                    oX1.Cuenta = sPropinaAContabilizar
                    oX1.Nombre = "Propinas"
                    AddEntrySummary(oX1)
                End If

            Else
                ' On the journal route the tips account gets no account record, just as the sales
                ' and VAT accounts get none on that route.
                WriteJournalEntry(dFecha.ToString, dFechaAsiento.ToString, sPropinaAContabilizar, sDn, "H", sImporte)
            End If
        End If

    End Sub

End Class
