' Builds two sales reports on top of ParameterListing. InvitationsByEmployee writes a fixed-width
' text listing straight to the printer: a centred company header, then the period, shift and
' terminal range, then two lines per row of TablaGeneral, and finally totals and closing lines.
' DetailListingReport instead prepares data for a bound report. It turns the parameters into one
' row filter and loads document headers and payment rows with it. It then tags each document with
' its first payment form and builds per-terminal VAT and payment-form summaries, which it binds as
' sub-listings. Those summaries depend on documents arriving sorted by terminal.
Imports CapaUtil

Partial Public Class SalesReports3

    ''' <summary>
    ''' Prints complimentary items per employee: company header, period, terminal range, two lines
    ''' per row of TablaGeneral, then totals.
    ''' </summary>
    Public Class InvitationsByEmployee
        Inherits ParameterListing
        ''' <summary>
        ''' Rows read by ImprimirListado. Numerico1 is printed as the first column and Cadena1 as
        ''' the description. Numerico2, Numerico3 and Numerico4 become quantity, amount and percent,
        ''' and Numerico5 is the tax value printed under each row.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Writes the whole listing line by line through printer. work carries the line width and
        ''' separator used by every later section, and settings supplies the printer's character
        ''' width.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal work As CapaUtil.zClsListado.VarTrabajo, ByVal settings As PrintSettings, ByVal printer As CapaUtil.zClsImpresionGeneral)

            Dim row As CapaDatosProcesos.DsInformes.GeneralRow
            Dim firstColumnText As String
            Dim secondColumnText As String
            Dim quantityText As String
            Dim amountText As String
            Dim percentText As String
            Dim terminalNumber As Integer = 0
            Dim mustNumber As Boolean = False

            ' When this parameter is true, a listing number is fetched and printed in the header.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                mustNumber = True
            End If

            ' The width is clamped to at least 56 characters because a detail row needs 33 fixed
            ' characters plus the description column, which gets 23 at width 56.
            work.Ancho = Convert.ToInt32(settings.Impresora.Ancho_Caracteres)
            If work.Ancho < 56 Then
                work.Ancho = 56
            End If
            ' Separator spanning the full width, reused between every section below.
            work.Ralla = New String("-"c, work.Ancho)

            ' The company block of name, address, town and tax id is printed only when a company
            ' name is set; the other three lines are printed even if empty.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                firstColumnText = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(firstColumnText)

                firstColumnText = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(firstColumnText)

                firstColumnText = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(firstColumnText)

                firstColumnText = CapaUtil.zFormatStr.sString(CStr(Parametro("ParamNifEmp")), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                printer.EscribirTexto(firstColumnText)
                printer.EscribirTexto(" ")
            End If
            printer.EscribirTexto(TituloListado)

            printer.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            printer.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            printer.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString())

            ' These two checks compare the quoted SQL form of the parameter, so the literals
            ' include single quotes.
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                printer.EscribirTexto(CStr(Parametro("DescTermIni")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                printer.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                printer.EscribirTexto(CStr(Parametro("DescTermIni")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                printer.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            ' This check reads the unquoted value through Parametro rather than ParametroSQL, so
            ' it compares against G without quotes.
            If CStr(Parametro("OpcionListar")) = "G" Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                printer.EscribirTexto(CStr(Parametro("DescTermIni")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                printer.EscribirTexto(CStr(Parametro("DescTermFin")))
            End If
            If MostrarHoraImpresion Then
                printer.EscribirTexto(Traducs.Traducs.Traduc(5896) & System.DateTime.Now.ToLongTimeString())
            End If
            If mustNumber Then
                ' The listing number is looked up from the initial terminal only, converted to
                ' Decimal.
                terminalNumber = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                printer.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(terminalNumber))
            End If

            printer.EscribirTexto(work.Ralla)

            ' The fixed columns take 33 characters: 6 for the code, 7 for quantity, 10 for amount,
            ' 6 for percent and four single spaces. Each detail row is therefore exactly
            ' work.Ancho wide.
            Dim descWidth As Integer = work.Ancho - 33
            Dim descHeader As String
            descHeader = ("DESCRIP.")
            ' Padding and then cutting forces the header label to exactly descWidth characters, so
            ' the column titles line up with the data at any width.
            descHeader = descHeader.PadRight(descWidth, " "c)
            descHeader = descHeader.Substring(0, descWidth)

            printer.EscribirTexto(Traducs.Traducs.Traduc(3531).ToUpper & "   " & descHeader & "   " & Traducs.Traducs.Traduc(3529).ToUpper & "    " & Traducs.Traducs.Traduc(3370).ToUpper & "      %")
            printer.EscribirTexto(work.Ralla)

            Dim totalQuantity As Decimal = Decimal.Zero
            Dim totalAmount As Decimal = Decimal.Zero
            Dim totalInvitation As Decimal = Decimal.Zero

            ' Each row prints two lines and adds its quantity, amount and tax value to the totals;
            ' the percent column is not totalled.
            For Each row In TablaGeneral
                firstColumnText = CapaUtil.zFormatStr.sDecimal(row.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                secondColumnText = CapaUtil.zFormatStr.sString(row.Cadena1, descWidth, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                quantityText = CapaUtil.zFormatStr.sDecimal(row.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 3, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                amountText = CapaUtil.zFormatStr.sDecimal(row.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                percentText = CapaUtil.zFormatStr.sDecimal(row.Numerico4, CapaUtil.zFormatStr.TipoDecimales.Porcentaje, 2, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                printer.EscribirTexto(firstColumnText & " " & secondColumnText & " " & quantityText & " " & amountText & " " & percentText)
                ' The tax label takes descWidth + 8 characters and is followed by eight spaces, so
                ' its 10-character value ends at column descWidth + 26, under the amount above it.
                ' At width 56 both end at column 49.
                firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6107) & NombreImpuesto & " - " & row.Cadena1, descWidth + 8, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                secondColumnText = CapaUtil.zFormatStr.sDecimal(row.Numerico5, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                printer.EscribirTexto(firstColumnText & "        " & secondColumnText)

                totalQuantity = totalQuantity + row.Numerico2
                totalAmount = totalAmount + row.Numerico3
                totalInvitation = totalInvitation + row.Numerico5
            Next

            printer.EscribirTexto(work.Ralla)

            ' Totals use a 25-character label and a 10-character left-aligned value, whatever
            ' work.Ancho is.
            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6108), 25, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            secondColumnText = CapaUtil.zFormatStr.sDecimal(totalQuantity, CapaUtil.zFormatStr.TipoDecimales.Basico, 3, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            printer.EscribirTexto(firstColumnText & secondColumnText)

            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6109), 25, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            secondColumnText = CapaUtil.zFormatStr.sDecimal(totalAmount, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            printer.EscribirTexto(firstColumnText & secondColumnText)

            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(6110) & NombreImpuesto & ": ", 25, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            secondColumnText = CapaUtil.zFormatStr.sDecimal(totalInvitation, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            printer.EscribirTexto(firstColumnText & secondColumnText)

            printer.EscribirTexto(work.Ralla)

            printer.EscribirTexto(" ")

            ' Closing lines are centred over the full width, and the last one follows a blank
            ' line.
            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5987), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            printer.EscribirTexto(firstColumnText)
            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5988), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            printer.EscribirTexto(firstColumnText)
            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5989) & NombreImpuesto, work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            printer.EscribirTexto(firstColumnText)

            printer.EscribirTexto(" ")
            firstColumnText = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5900), work.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            printer.EscribirTexto(firstColumnText)

        End Sub

    End Class

    ''' <summary>
    ''' Loads sales documents for the chosen period, shift and terminals and builds per-terminal VAT
    ''' and payment-form summaries for a bound report.
    ''' </summary>
    Public Class DetailListingReport
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers from Documentos_Cabecera, bound as the main listing once each row's
        ''' first payment form has been filled in.
        ''' </summary>
        Private TablaDocumentos As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' VAT summary rows, one per distinct rate per terminal, bound as ResumenIva.
        ''' </summary>
        Private TablaIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Payment-form summary rows, one per payment code per terminal, bound as ResumenFp.
        ''' </summary>
        Private TablaFormasPago As New DsInformes.FpDataTable


        ''' <summary>
        ''' Fills the three tables and binds them. Documents are read in Terminal, Fecha, Numero
        ''' order so that the grouping loop can detect terminal changes.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim docRow As CapaDatosProcesos.DsInformesPuente.DtDocCabe1Row
            Dim paymentForms As CapaDatos.DsFormasDePago.FormasDePagoDataTable = New CapaDatos.DsFormasDePago.FormasDePagoDataTable
            Dim terminals As CapaDatos.DsTerminales.TerminalesDataTable = New CapaDatos.DsTerminales.TerminalesDataTable
            Dim payments As CapaDatosProcesos.DsInformesPuente.DtFormasPagoNuevoDataTable = New CapaDatosProcesos.DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim paymentRow As CapaDatosProcesos.DsInformesPuente.DtFormasPagoNuevoRow
            Dim filter As String
            ' If OpcionListar matches none of the three options, the filter stays empty and is
            ' passed on as is.
            filter = ""
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                ' A Turno of 'T' adds no shift condition; any other value is compared with the
                ' Turno column.
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    filter = "Tipo = 1 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    filter = "Tipo = 1 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                ' The helper's result is placed between AND keywords with no spaces added, so it
                ' must carry its own leading and trailing blanks, as the fallback below does.
                Dim terminalFilter As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty group "()" is replaced by a condition on terminal 0.
                If terminalFilter.Trim = "()" Then terminalFilter = " (Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    filter = "Tipo = 1 AND" & terminalFilter & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    filter = "Tipo = 1 AND" & terminalFilter & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' Same as the 'L' case, but the terminal set comes from the group filter builder.
            If CStr(ParametroSQL("OpcionListar")) = "'G'" Then
                Dim terminalFilter As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If terminalFilter.Trim = "()" Then terminalFilter = " (Terminal = 0) "
                If CStr(ParametroSQL("Turno")) = "'T'" Then
                    filter = "Tipo = 1 AND" & terminalFilter & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    filter = "Tipo = 1 AND" & terminalFilter & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' Only Tipo = 1 headers are read. Sorting by Terminal first is what the grouping loop
            ' below relies on.
            Ta.FillMasivo(TablaDocumentos, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento" & ",Fecha,Comensales", "Documentos_Cabecera", filter, "Terminal,Fecha,Numero", False, True, "")
            ' All payment forms are loaded so that their descriptions can be looked up by code.
            Ta.FillMasivo(paymentForms, "*", "FormasDePago", "", "", False, True, "")

            ' Payment rows are read with the same filter, replacing the empty table created above.
            payments = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(filter)

            ' Each array has slots 0 to 99. The VAT arrays fill in order of first appearance,
            ' while the payment arrays are indexed directly by payment-form code, so codes must
            ' fall within 0 to 99.
            Dim vatRates(99) As Decimal
            Dim vatBases(99) As Decimal
            Dim vatAmounts(99) As Decimal
            Dim paymentCodes(99) As Decimal
            Dim paymentNames(99) As String
            Dim paymentCounts(99) As Integer
            Dim paymentTotals(99) As Decimal

            Dim paymentName As String = ""
            Dim index As Integer
            ' Zero means no terminal has been seen yet, so the first document does not trigger a
            ' flush.
            Dim lastTerminal As Decimal = 0

            For Each docRow In TablaDocumentos.Select()
                Dim found As Boolean
                found = False
                Dim paymentFilter As String
                ' Matches the first payment line (Linea=1) with the same series and number; Serie
                ' is quoted through zSQL.Cadena.
                paymentFilter = String.Format("(Serie = {0}) AND (Numero = {1} AND (Linea=1))", zSQL.Cadena(docRow.Serie), docRow.Numero)

                ' If several rows match, the last one wins; if none match, the document gets
                ' payment form 0 below.
                For Each paymentRow In payments.Select(paymentFilter)
                    docRow.Primera_FormaPago = paymentRow.Forma_Pago
                    found = True
                Next

                If found = False Then
                    docRow.Primera_FormaPago = 0
                End If

            Next
            ' Commits the edits so the rows are no longer marked as modified.
            TablaDocumentos.AcceptChanges()


            For Each docRow In TablaDocumentos.Rows
                ' A change of terminal first writes out the VAT and payment data gathered for the
                ' previous terminal, then clears it, before the current document is added.
                If lastTerminal <> Decimal.Zero And lastTerminal <> docRow.Terminal Then

                    For index = 0 To 99
                        If vatBases(index) <> Decimal.Zero Then
                            ' Only slots with a non-zero base become rows, and the slot index is
                            ' passed as each row's first value.
                            TablaIva.AddIvaRow(index, zSQL.FechaMinima, vatRates(index), vatBases(index), vatAmounts(index), 0, 0, 0, NombreImpuesto, " ", " ", lastTerminal)
                        End If
                    Next

                    For index = 0 To 99
                        vatRates(index) = 0
                        vatBases(index) = 0
                        vatAmounts(index) = 0
                    Next

                    ' Payment totals come from every payment row of that terminal in the filtered
                    ' set, counted per payment code.
                    For Each paymentRow In payments.Select("Terminal = " & lastTerminal)
                        paymentCodes(paymentRow.Forma_Pago) = paymentRow.Forma_Pago
                        paymentName = ""
                        ' The description is taken from the last payment form whose Codigo
                        ' matches, and stays empty if none does.
                        For Each paymentForm As CapaDatos.DsFormasDePago.FormasDePagoRow In paymentForms.Select("Codigo = '" & paymentRow.Forma_Pago & "'")
                            paymentName = paymentForm.Descripcion
                        Next
                        paymentNames(paymentRow.Forma_Pago) = paymentName
                        paymentCounts(paymentRow.Forma_Pago) += 1
                        paymentTotals(paymentRow.Forma_Pago) += paymentRow.Importe_Pago
                    Next

                    ' Slot 0 is skipped, so payment form 0 never produces a summary row.
                    For index = 1 To 99
                        If paymentCodes(index) > 0 Then
                            TablaFormasPago.AddFpRow(index, zSQL.FechaMinima, paymentCodes(index), paymentTotals(index), Decimal.Zero, paymentCounts(index), 0, 0, paymentNames(index), " ", " ", lastTerminal)
                        End If
                    Next

                    ' Only slots 1 to 99 are cleared, the same range that is reported.
                    For index = 1 To 99
                        paymentCodes(index) = 0
                        paymentNames(index) = ""
                        paymentCounts(index) = 0
                        paymentTotals(index) = 0
                    Next
                End If


                ' Finds a slot already holding this rate; failing that, slot ends one past the
                ' last used slot. Example: with slots 0 and 1 holding rates 10 and 21, rate 4
                ' misses both, so slot goes to 1, then 2, and the rate lands in slot 2. Rate 21
                ' stops at index 1. When all slots are empty, slot stays 0.
                If docRow.Base1 <> Decimal.Zero Then
                    Dim slot As Integer = 0
                    For index = 0 To 99
                        If vatRates(index) = docRow.IVA1 Then
                            slot = index
                            Exit For
                        Else
                            If vatBases(index) <> Decimal.Zero Then
                                slot = index + 1
                            End If
                        End If
                    Next
                    vatRates(slot) = docRow.IVA1
                    vatBases(slot) += docRow.Base1
                    vatAmounts(slot) += docRow.Importe_IVA1

                End If
                ' Same slot search for the second tax band; the third to fifth bands below repeat
                ' it.
                If docRow.Base2 <> Decimal.Zero Then
                    Dim slot As Integer = 0
                    For index = 0 To 99
                        If vatRates(index) = docRow.IVA2 Then
                            slot = index
                            Exit For
                        Else
                            If vatBases(index) <> Decimal.Zero Then
                                slot = index + 1
                            End If
                        End If
                    Next
                    vatRates(slot) = docRow.IVA2
                    vatBases(slot) += docRow.Base2
                    vatAmounts(slot) += docRow.Importe_IVA2

                End If
                If docRow.Base3 <> Decimal.Zero Then
                    Dim slot As Integer = 0
                    For index = 0 To 99
                        If vatRates(index) = docRow.IVA3 Then
                            slot = index
                            Exit For
                        Else
                            If vatBases(index) <> Decimal.Zero Then
                                slot = index + 1
                            End If
                        End If
                    Next
                    vatRates(slot) = docRow.IVA3
                    vatBases(slot) += docRow.Base3
                    vatAmounts(slot) += docRow.Importe_IVA3
                End If
                If docRow.Base4 <> Decimal.Zero Then
                    Dim slot As Integer = 0
                    For index = 0 To 99
                        If vatRates(index) = docRow.IVA4 Then
                            slot = index
                            Exit For
                        Else
                            If vatBases(index) <> Decimal.Zero Then
                                slot = index + 1
                            End If
                        End If
                    Next
                    vatRates(slot) = docRow.IVA4
                    vatBases(slot) += docRow.Base4
                    vatAmounts(slot) += docRow.Importe_IVA4

                End If
                If docRow.Base5 <> Decimal.Zero Then
                    Dim slot As Integer = 0
                    For index = 0 To 99
                        If vatRates(index) = docRow.IVA5 Then
                            slot = index
                            Exit For
                        Else
                            If vatBases(index) <> Decimal.Zero Then
                                slot = index + 1
                            End If
                        End If
                    Next
                    vatRates(slot) = docRow.IVA5
                    vatBases(slot) += docRow.Base5
                    vatAmounts(slot) += docRow.Importe_IVA5
                End If

                ' Remembered so that the next document can detect a terminal change and the final
                ' flush knows which terminal to label.
                lastTerminal = docRow.Terminal
            Next


            ' The loop never flushes the last terminal, so its VAT and payment summaries are
            ' written here with the same steps as inside the loop.
            For index = 0 To 99
                If vatBases(index) <> Decimal.Zero Then
                    TablaIva.AddIvaRow(index, zSQL.FechaMinima, vatRates(index), vatBases(index), vatAmounts(index), 0, 0, 0, NombreImpuesto, " ", " ", lastTerminal)
                End If
            Next


            For Each paymentRow In payments.Select("Terminal = " & lastTerminal)
                paymentCodes(paymentRow.Forma_Pago) = paymentRow.Forma_Pago
                paymentName = ""
                For Each paymentForm As CapaDatos.DsFormasDePago.FormasDePagoRow In paymentForms.Select("Codigo = '" & paymentRow.Forma_Pago & "'")
                    paymentName = paymentForm.Descripcion
                Next
                paymentNames(paymentRow.Forma_Pago) = paymentName
                paymentCounts(paymentRow.Forma_Pago) += 1
                paymentTotals(paymentRow.Forma_Pago) += paymentRow.Importe_Pago
            Next


            For index = 1 To 99
                If paymentCodes(index) > 0 Then
                    TablaFormasPago.AddFpRow(index, zSQL.FechaMinima, paymentCodes(index), paymentTotals(index), Decimal.Zero, paymentCounts(index), 0, 0, paymentNames(index), " ", " ", lastTerminal)
                End If
            Next

            ' Every terminal is loaded, not only those matched by the filter, and bound as
            ' sTerminal.
            Ta.FillMasivo(terminals, "*", "Terminales", "", "", False, True, "")

            ' Binds the documents as the main listing and the other tables as named sub-listings
            ' used by the report layout.
            EnlazarListado(TablaDocumentos)
            EnlazarSublistado("ResumenIva", TablaIva)
            EnlazarSublistado("ResumenFp", TablaFormasPago)
            EnlazarSublistado("sTerminal", terminals)


        End Sub

    End Class

End Class
