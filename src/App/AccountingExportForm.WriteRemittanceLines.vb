' Exports the SEPA remittance lines of one terminal whose due date falls inside a date range as
' accounting entries. Each line produces a credit to the customer's account and a debit to the
' counter account of the remittance's payment form. When the payment form carries a bank
' commission, it also produces a balanced commission pair. Output goes either to the export files
' or to journal entries, depending on SuppressBoundaryNotes, WriteLinesEnabled and
' WriteRecordsEnabled. The pending main and secondary records are flushed after every line. Only
' after all lines are written is each distinct due date marked as exported.
Imports CapaDatos_Gestion.DsRemesasSEPA
Imports CapaDatos.DsConfigPGC
Imports CapaUtil
Imports System.IO
Imports CapaDatos.DsApuntes
Imports CapaDatos.DsConfigRemesasHos

Partial Public Class AccountingExportForm
    Inherits FormBaseVisualConPie

#Region "Métodos SEPA"

    ''' <summary>
    ''' Everything produced here is written in one pass. Department and project come from the header
    ''' of context and are shared by every line. Entry numbers are local to this call, so two calls
    ''' number their entries the same way.
    ''' </summary>
    Private Sub WriteRemittanceLines(ByVal terminal As Decimal, ByVal dateFrom As Date, ByVal dateTo As Date, ByVal context As JournalEntryMaintenance)
        'Lee todas la líneas del terminal recibido
        Dim dt_Remesas_Lineas_SEPA As New Remesas_Lineas_SEPADataTable
        Dim row As Remesas_Lineas_SEPARow
        Dim adapter As New zTableAdapter
        Dim entryNumber As Decimal
        Dim entryNumberText As String
        Dim account As String
        Dim filter As String
        Dim concept As String
        Dim customerName As String
        Dim amountText As String
        ' Only slots 1 to 5 are filled: NIF, composed address, town, province and postal code.
        ' Slot 0 is never read.
        Dim customerData(5) As String
        Dim department As String = ""
        Dim project As String = ""
        Dim shortConcept As String
        Dim CadRef As String = ""
        '
        'TRATAMIENTO DEL ARRAY: array de fechas, en el que se van a guardar las fechas de vencimiento, 
        'y los contadores para el manejo del array
        Dim ArrayFechasD As Date() = Nothing
        ' IndFecD walks the due-date array and NumFechasD is its highest used index, so the array
        ' always holds NumFechasD + 1 slots.
        Dim IndFecD As Integer = 0
        Dim NumFechasD As Integer = 0
        '
        'inicializar el array
        ReDim ArrayFechasD(0)
        ' Slot 0 holds the minimum SQL date as a sentinel, so the search loop has an element to
        ' compare even before any due date is stored. Real due dates therefore start at index 1.
        ArrayFechasD(0) = CapaUtil.zSQL.FechaMinima()
        NumFechasD = 0
        '
        If Not SuppressBoundaryNotes Then
            ' The opening note joins translated texts with both range dates written as
            ' day/month/year, without zero padding. It is written only in journal mode, not when
            ' files are chosen.
            CadRef = Traducs.Traducs.Traduc(5686) & dateFrom.Day & "/" & dateFrom.Month & "/" & dateFrom.Year & Traducs.Traducs.Traduc(5672) & dateTo.Day & "/" & dateTo.Month & "/" & dateTo.Year & "**"
            WriteBoundaryNote(CadRef)
        End If
        '
        entryNumber = 98000
        ' Department is trimmed, but project is passed through as it comes from the header.
        department = context.Cabecera.Cod_Departamento.Trim
        project = context.Cabecera.Proyecto
        '
        Dim rc As Remesas_Cabecera_SEPARow
        Dim rm As Config_RemesasHosRow
        Dim cliV As New CustomerMaintenance(False, False, False, False, False)
        '
        filter = "Terminal = " & terminal & " AND " & CapaUtil.zSQL.FechaEntre("Fecha_Vto", dateFrom, dateTo)
        adapter.Fill(dt_Remesas_Lineas_SEPA, "*", "Remesas_Lineas_SEPA", filter, "Fecha_Vto", False, True, "")
        For Each row In dt_Remesas_Lineas_SEPA.Rows
            ' The counter is incremented before use, so the first row gets 98001, the next 98002,
            ' and so on. The five-digit padding only matters for values under 10000. Every line
            ' derived from one remittance line, commission included, shares this entry number.
            entryNumber += 1
            entryNumberText = entryNumber.ToString.Trim.PadLeft(5, "0"c)
            ' Leer is reached through the zMantenimiento base type. It reports whether the
            ' customer exists and, when it does, leaves the customer loaded in CustomerRow for the
            ' reads below.
            Dim clientFound As Boolean = DirectCast(cliV, zMantenimiento).Leer(row.Codigo_Cliente)
            If clientFound Then 'Existe el cliente
                account = cliV.CustomerRow.Cuenta_PGC
                customerName = cliV.CustomerRow.Nombre_Fiscal
                customerData(1) = cliV.CustomerRow.Nif.Trim
                customerData(2) = CustomerMaintenance.DireccionAComponer(cliV.CustomerRow.Direccion, cliV.CustomerRow.Numero_SDO)
                customerData(3) = cliV.CustomerRow.Poblacion.Trim
                customerData(4) = cliV.CustomerRow.Provincia.Trim
                customerData(5) = cliV.CustomerRow.Codigo_Postal
            Else
                ' For an unknown customer the account stays blank and the name becomes a generic
                ' one, so the credit line is still written, but against a blank account.
                account = ""
                customerName = "Clientes Varios"
                '
                customerData(1) = ""
                customerData(2) = ""
                customerData(3) = ""
                customerData(4) = ""
                customerData(5) = ""
            End If
            ' Accounts are right-aligned in 12 characters; "4300001" becomes five spaces followed
            ' by the seven digits.
            account = account.Trim.PadLeft(12, " "c)
            concept = "F. " & row.Num_Serie & "-" & row.Num_Factura.ToString
            ' The short concept uses a fixed layout: series padded to 2, invoice number padded to
            ' 8. Series "A" with invoice 123 gives "F. [A      123]".
            shortConcept = "F. [" & row.Num_Serie.Trim.PadRight(2, " "c) & row.Num_Factura.ToString.Trim.PadLeft(8, " "c) & "]"
            ' The text amount is the rounded total right-aligned in 11 characters. The EntryLine
            ' objects below receive the unrounded row.Importe instead.
            amountText = zDecimales.bDecPrecioParaTotal(row.Importe).ToString
            amountText = amountText.Trim.PadLeft(11, " "c)
            '
            '=========== FICHERO ============
            If SuppressBoundaryNotes Then 'se ha elegido fichero
                '=========== FICHERO Y CUENTAS ============
                If WriteLinesEnabled Then  'también se cuenta
                    ' In AddAccountingLine the ninth argument is the debit and the tenth the
                    ' credit. Here the debit is "0" and the credit is the invoice amount, with the
                    ' customer's NIF and name attached.
                    AddAccountingLine(row.Fecha_Vto.ToString, "0", department, project, entryNumberText, row.Fecha_Vto.ToString, account, concept, "0", amountText, "", "", "", "", "", "", " ", False, False, " ", "1", " ", " ", customerData(1), customerName)
                    '
                    'PARTE CONTABLE: el cliente pasa a HABER por el total de la factura
                    WriteAccountRecord(account, customerName, customerData(1), customerData(2), customerData(3), customerData(4), customerData(5), "", "", "", False, True, False)
                    'Fin Parte Cont
                End If
                '=========== FICHERO Y APUNTES ============
                If WriteRecordsEnabled Then 'también se apunta
                    ' This is the structured form of the same credit: full Importe in
                    ' ImporteHaber. It is followed by a summary marked EsCliente so the customer
                    ' account can be created with its address data.
                    Dim reg As New EntryLine
                    reg.TipoRegistro = "0"
                    reg.Departamento = department
                    reg.Proyecto = project
                    reg.NumeroAsiento = entryNumberText
                    reg.Fecha = row.Fecha_Vto
                    reg.FechaOperacion = row.Fecha_Vto
                    reg.FechaDocumento = row.Fecha_Vto
                    reg.Cuenta = account
                    reg.Concepto = shortConcept
                    reg.ImporteHaber = row.Importe
                    reg.Nif = customerData(1)
                    reg.NombreFactura = customerName
                    AddEntryLine(reg)
                    'PARTE CONTABLE
                    Dim reg2 As New EntrySummary
                    reg2.Cuenta = account
                    reg2.Nombre = customerName
                    reg2.Nif = customerData(1)
                    reg2.Direccion = customerData(2)
                    reg2.Poblacion = customerData(3)
                    reg2.Provincia = customerData(4)
                    reg2.CodigoPostal = customerData(5)
                    reg2.EsCliente = True
                    AddEntrySummary(reg2)
                    'Fin Parte Cont
                End If
                '=========== APUNTES ============
            Else 'no se ha elegido fichero, se apunta
                'PARTE CONTABLE: el cliente pasa a HABER por el total de la factura
                WriteJournalEntry(row.Fecha_Vto.ToString, row.Fecha_Vto.ToString, account, concept, "H", amountText)
                ' The argument order differs from WriteAccountRecord: address, postal code, town,
                ' province and then NIF.
                WriteCustomerAccount(account, customerName, customerData(2), customerData(5), customerData(3), customerData(4), customerData(1))
                'Fin Parte Contable
            End If

            'Lectura de la forma de pago
            Dim cf As Config_PGC_FormasPagoRow = Nothing
            ' The payment form is reached through a chain: remittance header by Num_Remesa, its
            ' Medio_Cobro in the remittance configuration, then that configuration's Forma_De_Pago
            ' for this row's terminal. A missing link anywhere leaves cf as Nothing.
            rc = FindRemittanceHeader(row.Num_Remesa)
            If Not rc Is Nothing Then
                rm = FindRemittancePaymentMethod(rc.Medio_Cobro)
                If Not rm Is Nothing Then
                    cf = JournalEntryMaintenance.FindPaymentForm(row.Terminal.ToString, rm.Forma_De_Pago.ToString)
                End If
            End If
            '
            Dim terFP As String
            Dim Cod_Forma As String
            Dim FormaP As String
            Dim PorcComision As Decimal
            Dim SiHayComision As Boolean
            ' With no payment form, or one whose account is blank, the counter account stays blank
            ' and no commission is posted. The debit line is still written.
            If cf Is Nothing Then
                terFP = "          "
                Cod_Forma = ""
                FormaP = ""
                SiHayComision = False
                PorcComision = 0.0
            Else
                terFP = cf.Cuenta_PGC
                If terFP.Trim <> "" Then
                    ' Cod_Forma is the payment method name, used as the description of the counter
                    ' account. FormaP is the account that receives the commission.
                    Cod_Forma = PaymentFormNames.FindPaymentMethod(cf.Forma_Pago)
                    FormaP = cf.Cuenta_PGC_Comision
                    If cf.Dto_Comision_Bancaria <> 0.0 Then
                        SiHayComision = True
                        PorcComision = cf.Dto_Comision_Bancaria
                    Else
                        SiHayComision = False
                        PorcComision = 0.0
                    End If
                Else
                    terFP = "          "
                    Cod_Forma = ""
                    FormaP = ""
                    SiHayComision = False
                    PorcComision = 0.0
                End If
            End If

            terFP = terFP.Trim.PadLeft(12, " "c)
            '
            '=========== FICHERO ============
            If SuppressBoundaryNotes Then
                '=========== FICHERO Y CUENTAS ============
                If WriteLinesEnabled Then
                    ' This is the debit half of the entry: the full amount in the ninth argument
                    ' and "0" as credit. It balances the customer credit under the same entry
                    ' number.
                    AddAccountingLine(row.Fecha_Vto.ToString, "0", department, project, entryNumberText, row.Fecha_Vto.ToString, terFP, concept, amountText, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")
                    'PARTE CONTABLE: 1ª línea: la cta de contrapartida, pasta a debe por el total de la factura
                    WriteAccountRecord(terFP, Cod_Forma, "", "", "", "", "", "", "", "", False, False, False)
                    'Fin Parte Cont
                End If
                '=========== FICHERO Y APUNTES ============
                If WriteRecordsEnabled Then
                    ' Only ImporteDebe is set here, and the summary carries just the account and
                    ' the payment method name. No NIF or address data is sent for the counter
                    ' account.
                    Dim reg As New EntryLine
                    reg.TipoRegistro = "0"
                    reg.Departamento = department
                    reg.Proyecto = project
                    reg.NumeroAsiento = entryNumberText
                    reg.Fecha = row.Fecha_Vto
                    reg.FechaOperacion = row.Fecha_Vto
                    reg.FechaDocumento = row.Fecha_Vto
                    reg.Cuenta = terFP
                    reg.Concepto = shortConcept
                    reg.ImporteDebe = row.Importe
                    AddEntryLine(reg)
                    'PARTE CONTABLE: 1ª línea
                    Dim reg2 As New EntrySummary
                    reg2.Cuenta = terFP
                    reg2.Nombre = Cod_Forma
                    AddEntrySummary(reg2)
                End If
                '=========== APUNTES ============
            Else
                WriteJournalEntry(row.Fecha_Vto.ToString, row.Fecha_Vto.ToString, terFP, concept, "D", amountText)
            End If

            '=========== COMISIÓN BANCARIA ============
            If SiHayComision = True Then 'si hay comisión la paso
                ' The commission is a balanced pair under the same entry number: debit to the
                ' commission account FormaP, credit to the counter account terFP. The invoice
                ' entry itself stays unchanged.
                Dim ImporteComisionD As Decimal
                ' The percentage is applied to the line amount; Importe 200 with PorcComision 1.5
                ' gives 3. The text form is rounded, while the EntryLine objects keep the
                ' unrounded value.
                ImporteComisionD = (row.Importe * PorcComision) / 100
                amountText = zDecimales.bDecPrecioParaTotal(ImporteComisionD).ToString
                amountText = amountText.Trim.PadLeft(11, " "c)
                shortConcept = "COMISIÓN BANCARIA " & terminal
                '
                If SuppressBoundaryNotes Then
                    '=========== FICHERO ============
                    If WriteLinesEnabled Then
                        '=========== FICHERO Y CUENTAS ============
                        AddAccountingLine(row.Fecha_Vto.ToString, "0", department, project, entryNumberText, row.Fecha_Vto.ToString, FormaP, shortConcept, amountText, "0", "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")
                        'PARTE CONTABLE: 1ª línea: la cta de contrapartida, pasta a debe por el total de la factura
                        WriteAccountRecord(FormaP, shortConcept, "", "", "", "", "", "", "", "", False, False, False)
                        'Fin Parte Cont
                        '
                        'LINEA DE LA CTA DE CONTRAPARTIDA (CTA.CONTABLE)
                        AddAccountingLine(row.Fecha_Vto.ToString, "0", department, project, entryNumberText, row.Fecha_Vto.ToString, terFP, shortConcept, "0", amountText, "", "", "", "", "", "", "", False, False, " ", "1", " ", " ", "", "")
                        ' The commission text is also used as the account name for both accounts
                        ' in the pair.
                        WriteAccountRecord(terFP, shortConcept, "", "", "", "", "", "", "", "", False, False, False)
                    End If
                    If WriteRecordsEnabled Then
                        '=========== FICHERO Y APUNTES ============
                        Dim reg As New EntryLine
                        reg.TipoRegistro = "0"
                        reg.Departamento = department
                        reg.Proyecto = project
                        reg.NumeroAsiento = entryNumberText
                        reg.Fecha = row.Fecha_Vto
                        reg.FechaOperacion = row.Fecha_Vto
                        reg.FechaDocumento = row.Fecha_Vto
                        reg.Cuenta = FormaP
                        reg.Concepto = shortConcept
                        ' The debit goes to the commission account. The EntryLine created just
                        ' after credits the counter account by the same ImporteComisionD.
                        reg.ImporteDebe = ImporteComisionD
                        AddEntryLine(reg)
                        'PARTE CONTABLE
                        'LINEA DE LA CTA DE CONTRAPARTIDA (CTA.CONTABLE)
                        '
                        Dim reg2a As New EntryLine
                        reg2a.TipoRegistro = "0"
                        reg2a.Departamento = department
                        reg2a.Proyecto = project
                        reg2a.NumeroAsiento = entryNumberText
                        reg2a.Fecha = row.Fecha_Vto
                        reg2a.FechaOperacion = row.Fecha_Vto
                        reg2a.FechaDocumento = row.Fecha_Vto
                        reg2a.Cuenta = terFP
                        reg2a.Concepto = shortConcept
                        reg2a.ImporteHaber = ImporteComisionD
                        AddEntryLine(reg2a)
                        'PARTE CONTABLE
                        Dim reg2b As New EntrySummary
                        reg2b.Cuenta = FormaP
                        reg2b.Nombre = shortConcept
                        AddEntrySummary(reg2b)
                        Dim reg2aa As New EntrySummary
                        reg2aa.Cuenta = terFP
                        reg2aa.Nombre = shortConcept
                        AddEntrySummary(reg2aa)
                        'Fin Parte Cont
                        '
                    End If
                    '=========== APUNTES ============
                Else
                    '
                    'algoritmo genérico de la Parte Cont
                    WriteJournalEntry(row.Fecha_Vto.ToString, row.Fecha_Vto.ToString, FormaP, shortConcept, "D", amountText) 'cargo por la cta.Contable_comisión
                    ' A commission line goes into the same entry as its invoice, so the debit and
                    ' credit must both be written to keep that entry balanced.
                    WriteJournalEntry(row.Fecha_Vto.ToString, row.Fecha_Vto.ToString, terFP, shortConcept, "H", amountText) 'abono en la de departamento por la cta_contable
                End If
            End If 'si hay comisión

            '
            'mirar si existe en el array, y si no, añadir al final
            Dim Existe As Boolean = False
            '
            For IndFecD = 0 To NumFechasD
                ' The search starts at the sentinel slot 0 and stops at the first equal date, so
                ' each due date is stored once however many lines share it.
                If row.Fecha_Vto = ArrayFechasD(IndFecD) Then
                    Existe = True
                    Exit For
                End If
            Next
            '
            If Not Existe Then
                ' ReDim Preserve grows the array by one slot and keeps the stored dates. Because
                ' rows arrive sorted, new dates are appended in ascending order.
                NumFechasD = NumFechasD + 1
                ReDim Preserve ArrayFechasD(NumFechasD)
                ArrayFechasD(NumFechasD) = row.Fecha_Vto
            End If
            '
            MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
            ' Both pending buffers are encoded with _textEncoding and written after each row, then
            ' cleared. Without the clearing, a row's text would be written again with the next
            ' row.
            SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))
            PendingMainRecord = ""
            PendingSecondaryRecord = ""
        Next

        'PRIMERA ENTRADA POR CADA FECHA DE VTO DIFERENTE: Los realizamos a partir de la posición 1
        For IndFecD = 1 To NumFechasD
            ' Each distinct due date is marked as exported (Re), after all lines of the range.
            JournalEntryMaintenance.MarcarExportado(terminal, ArrayFechasD(IndFecD), "Re")
        Next
        ' Marking runs before the closing note, covering every distinct due date except the
        ' sentinel in slot 0. If an exception stops the row loop, no date is marked.
        If Not SuppressBoundaryNotes Then
            CadRef = Traducs.Traducs.Traduc(5687) & dateFrom.Day & "/" & dateFrom.Month & "/" & dateFrom.Year & Traducs.Traducs.Traduc(5672) & dateTo.Day & "/" & dateTo.Month & "/" & dateTo.Year & "**"
            WriteBoundaryNote(CadRef)
        End If
        ' This final flush writes whatever was left pending after the last row, such as text added
        ' by the closing note, then clears the buffers for the caller.
        MainWriter.Write(_textEncoding.GetBytes(PendingMainRecord))
        SecondaryWriter.Write(_textEncoding.GetBytes(PendingSecondaryRecord))
        PendingMainRecord = ""
        PendingSecondaryRecord = ""
    End Sub

#End Region

End Class
