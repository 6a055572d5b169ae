' Two report classes nested in SalesReports3, both built on ParameterListing, read their options
' through Parametro, ParametroSQL and ParametroDec. PaymentsByClientReport writes a fixed-width
' text report line by line to a print object. It walks the rows of DeliveryNotesTable grouped by
' client and prints each document's total, paid and pending amounts, then per-client subtotals and
' grand totals. CashDailyReportData queries cash lines for the chosen terminals, dates and shift,
' and expands each line into its sublines with client, employee and terminal names. It also builds
' a per-terminal summary of net amounts by payment method, then binds both tables as the main
' listing and the "ResumenFP" sublisting.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Partial Public Class PaymentsByClientReport
        Inherits ParameterListing

        ''' <summary>
        ''' Prints the whole report in one pass: a header block, then the document rows sorted by
        ''' client with a control break on each change of Codigo_Cliente, and then the footer.
        ''' Running subtotals per client feed three grand totals, which are summed only when a
        ''' client block is closed.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal pVar As zClsListado.VarTrabajo, ByVal pConfig As PrintSettings, ByVal pImpreso As CapaUtil.zClsImpresionGeneral)
            ' Zero also serves as the "no client opened yet" marker, so the break logic never
            ' prints a subtotal before the first real client. Documents whose client code is 0 are
            ' printed without a client heading, and their amounts are not added to any printed
            ' subtotal or grand total.
            Dim varCodigoCliente As Decimal = 0 'Codigo_Cliente que estamos procesando en ese momento, al hacer la rotura por cada cliente
            Dim Drow As DsInformesDos.DtAlbaranesNuevoRow

            Dim StrAux As String
            Dim StrTit1 As String
            Dim StrTit2 As String
            Dim StrTit3 As String

            Dim lintSoloNumerarTicketsDeTerminalInicial As Integer = 0
            Dim lbolHayQueNumerar As Boolean = False

            Dim StrFecha As String
            Dim StrNumerodoc As String
            Dim StrImporteDocumentoCliente As String
            Dim StrImporteDocumentoPagadoCliente As String
            Dim StrImporteDocumentoPendienteCliente As String
            Dim ImporteDocumentoCliente As Decimal
            Dim ImporteDocumentoPagadoCliente As Decimal
            Dim ImporteDocumentoPendienteCliente As Decimal
            Dim ImporteSubTotalDocumentoCliente As Decimal
            Dim ImporteSubTotalDocumentoPagadoCliente As Decimal
            Dim ImporteSubTotalDocumentoPendienteCliente As Decimal
            Dim StrNombreCliente As String

            ' ParametroSQL returns the flag in SQL form, and CBool converts it. The flag only
            ' decides whether the listing number line is printed.
            If CBool(ParametroSQL("HayQueNumerar")) Then
                lbolHayQueNumerar = True
            End If

            ' Uses the printer width in characters, raised to at least 56 so the detail row fits.
            ' For example, a 40-character printer still gets 56-column lines and a 56-dash
            ' separator.
            pVar.Ancho = CInt(pConfig.Impresora.Ancho_Caracteres)
            If pVar.Ancho < 56 Then

                pVar.Ancho = 56
            End If
            ' The separator line always matches the effective width, so it also follows the
            ' 56-column minimum.
            pVar.Ralla = New String("-"c, pVar.Ancho)
            ' The company block of name, address, town and tax id, plus a blank line, is printed
            ' only when the company name parameter is non-empty. The other three fields are not
            ' checked.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                'Aqui van las empresas
                StrAux = sString(CStr(Parametro("ParamNombreEmp")), pVar.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                pImpreso.EscribirTexto(StrAux)
                StrAux = sString(CStr(Parametro("ParamDireccionEmp")), pVar.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                pImpreso.EscribirTexto(StrAux)
                StrAux = sString(CStr(Parametro("ParamPoblacionEmp")), pVar.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                pImpreso.EscribirTexto(StrAux)
                StrAux = sString(CStr(Parametro("ParamNifEmp")), pVar.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                pImpreso.EscribirTexto(StrAux)
                pImpreso.EscribirTexto(" ")
            End If
            ' Subtotals start at zero here and are reset on every client change, so they only ever
            ' hold the amounts of the current client.
            ImporteSubTotalDocumentoCliente = 0
            ImporteSubTotalDocumentoPagadoCliente = 0
            ImporteSubTotalDocumentoPendienteCliente = 0
            pImpreso.EscribirTexto(TituloListado)
            ' The dates go through CDate and then CStr, so they print in the current culture's
            ' default date format.
            pImpreso.EscribirTexto(Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
            pImpreso.EscribirTexto(Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
            pImpreso.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())

            StrTit1 = Traduc(4270) & CStr(CDec(Parametro("TerminalInicial")))
            pImpreso.EscribirTexto(StrTit1)

            'Hay que buscar ltienda y lcaja por si tienen caracteres especiales.
            Dim mStrResultado As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(Parametro("TerminalInicial")))
            ' The terminal description comes from TerminalMaintenanceValidator rather than from a
            ' stored text. The same lookup is repeated for the final terminal below.
            pImpreso.EscribirTexto(mStrResultado)

            StrTit1 = Traduc(4270) & CStr(CDec(Parametro("TerminalFinal")))
            pImpreso.EscribirTexto(StrTit1)

            'Hay que buscar ltienda y lcaja por si tienen caracteres especiales.
            Dim mStrResultado2 As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(Parametro("TerminalFinal")))
            pImpreso.EscribirTexto(mStrResultado2)

            ' The print time line is optional and uses the current machine time at the moment of
            ' printing.
            If MostrarHoraImpresion Then
                pImpreso.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString())
            End If

            If lbolHayQueNumerar Then

                ' The listing number is looked up for the initial terminal only, even when a range
                ' of terminals is printed.
                lintSoloNumerarTicketsDeTerminalInicial = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))

                pImpreso.EscribirTexto(Traduc(5897) & CStr(lintSoloNumerarTicketsDeTerminalInicial))

            End If
            pImpreso.EscribirTexto(pVar.Ralla)

            ' Column header for the detail rows. It is printed again after each client subtotal,
            ' so every client block starts with its own header.
            pImpreso.EscribirTexto(Traduc(4265) & "          " & Traduc(3369).ToUpper() & "        " & Traduc(3777).ToUpper() & " " & Traduc(6947) & " " & Traduc(6948))
            pImpreso.EscribirTexto(pVar.Ralla)

            ' The grand totals are declared here and are only increased inside the two
            ' subtotal-closing blocks, never directly from the rows.
            Dim ImporteTotalGeneralDocumento As Decimal = 0
            Dim ImporteTotalGeneralDocumentoPagado As Decimal = 0
            Dim ImporteTotalGeneralDocumentoPendiente As Decimal = 0
            ' Select with an empty filter and the sort "Codigo_Cliente" returns every row ordered
            ' by client. The control break depends on this ordering, since unsorted rows would
            ' split one client into several blocks.
            For Each Drow In DeliveryNotesTable.Select("", "Codigo_Cliente")
                If Drow.Codigo_Cliente <> varCodigoCliente Then
                    ' Closes the previous client's block. It formats the three subtotals, adds
                    ' them to the grand totals, prints the labeled subtotal lines and a separator,
                    ' and then repeats the column header.
                    If varCodigoCliente <> 0 Then
                        'imprimimos el ultimo subtotal
                        pImpreso.EscribirTexto(" ")
                        StrImporteDocumentoCliente = sDecimal(ImporteSubTotalDocumentoCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                        StrImporteDocumentoPagadoCliente = sDecimal(ImporteSubTotalDocumentoPagadoCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                        StrImporteDocumentoPendienteCliente = sDecimal(ImporteSubTotalDocumentoPendienteCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                        ImporteTotalGeneralDocumento = ImporteTotalGeneralDocumento + ImporteSubTotalDocumentoCliente
                        ImporteTotalGeneralDocumentoPagado = ImporteTotalGeneralDocumentoPagado + ImporteSubTotalDocumentoPagadoCliente
                        ImporteTotalGeneralDocumentoPendiente = ImporteTotalGeneralDocumentoPendiente + ImporteSubTotalDocumentoPendienteCliente

                        ' The subtotal labels are requested at 20 characters, so each subtotal
                        ' line is the label followed by a 7-wide right-aligned amount.
                        StrTit1 = sString(Traduc(4576).ToUpper(), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                        StrTit2 = sString(Traduc(404).ToUpper(), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                        StrTit3 = sString(Traduc(405).ToUpper(), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                        pImpreso.EscribirTexto(StrTit1 & StrImporteDocumentoCliente)
                        pImpreso.EscribirTexto(StrTit2 & StrImporteDocumentoPagadoCliente)
                        pImpreso.EscribirTexto(StrTit3 & StrImporteDocumentoPendienteCliente)
                        pImpreso.EscribirTexto(pVar.Ralla)

                        pImpreso.EscribirTexto(Traduc(4265) & "          " & Traduc(3369) & "        " & Traduc(3777) & " " & Traduc(6947) & " " & Traduc(6948))
                        pImpreso.EscribirTexto(pVar.Ralla)


                    End If
                    ' Opens the new client block with a heading of the code and the customer name.
                    ' It then records the client as current and clears the subtotals before the
                    ' first row is added.
                    StrNombreCliente = CustomerMaintenance.NombreCliente(Drow.Codigo_Cliente, False, False)
                    StrFecha = sString(Drow.Codigo_Cliente.ToString() & " " & StrNombreCliente, pVar.Ancho, CapaUtil.zFormatStr.TipoAlineado.Izquierda)

                    pImpreso.EscribirTexto(StrFecha)
                    pImpreso.EscribirTexto(" ")
                    varCodigoCliente = Drow.Codigo_Cliente
                    ImporteSubTotalDocumentoCliente = 0
                    ImporteSubTotalDocumentoPagadoCliente = 0
                    ImporteSubTotalDocumentoPendienteCliente = 0
                End If


                ' Pending is derived per document as total minus paid. For example, a 120.00
                ' document with 45.50 paid shows 74.50 pending, and a negative value means paid
                ' exceeds the total.
                ImporteDocumentoCliente = Drow.Total_Documento
                ImporteDocumentoPagadoCliente = Drow.Importe_Pago
                ImporteDocumentoPendienteCliente = ImporteDocumentoCliente - ImporteDocumentoPagadoCliente

                ' Despite the names, StrFecha receives the document number and StrNumerodoc
                ' receives the date, and they are printed in that order.
                StrFecha = sString(Drow.Numero_Documento, 18, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrNumerodoc = sFecha(Drow.Fecha, CapaUtil.zFormatStr.TipoFecha.SoloFecha, Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrImporteDocumentoCliente = sDecimal(ImporteDocumentoCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrImporteDocumentoPagadoCliente = sDecimal(ImporteDocumentoPagadoCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrImporteDocumentoPendienteCliente = sDecimal(ImporteDocumentoPendienteCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                ' The requested widths of 18, 10 and 7+7+7 plus four separating spaces add up to
                ' 53 characters, which fits within the 56-column minimum set above.
                pImpreso.EscribirTexto(StrFecha & " " & StrNumerodoc & " " & StrImporteDocumentoCliente & " " & StrImporteDocumentoPagadoCliente & " " & StrImporteDocumentoPendienteCliente)

                ' The row amounts are added to the subtotals after the row is printed. The next
                ' client change, or the final block after the loop, then prints them.
                ImporteSubTotalDocumentoCliente = ImporteSubTotalDocumentoCliente + ImporteDocumentoCliente
                ImporteSubTotalDocumentoPagadoCliente = ImporteSubTotalDocumentoPagadoCliente + ImporteDocumentoPagadoCliente
                ImporteSubTotalDocumentoPendienteCliente = ImporteSubTotalDocumentoPendienteCliente + ImporteDocumentoPendienteCliente

            Next

            ' After the loop, the last client is still open, so its subtotal is closed here the
            ' same way as inside the loop. This block does not repeat the column header, since no
            ' client follows.
            If varCodigoCliente <> 0 Then
                'imprimimos el ultimo subtotal
                pImpreso.EscribirTexto(" ")
                StrImporteDocumentoCliente = sDecimal(ImporteSubTotalDocumentoCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrImporteDocumentoPagadoCliente = sDecimal(ImporteSubTotalDocumentoPagadoCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrImporteDocumentoPendienteCliente = sDecimal(ImporteSubTotalDocumentoPendienteCliente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ImporteTotalGeneralDocumento = ImporteTotalGeneralDocumento + ImporteSubTotalDocumentoCliente
                ImporteTotalGeneralDocumentoPagado = ImporteTotalGeneralDocumentoPagado + ImporteSubTotalDocumentoPagadoCliente
                ImporteTotalGeneralDocumentoPendiente = ImporteTotalGeneralDocumentoPendiente + ImporteSubTotalDocumentoPendienteCliente

                StrTit1 = sString(Traduc(4576).ToUpper(), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrTit2 = sString(Traduc(404).ToUpper(), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrTit3 = sString(Traduc(405).ToUpper(), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                pImpreso.EscribirTexto(StrTit1 & StrImporteDocumentoCliente)
                pImpreso.EscribirTexto(StrTit2 & StrImporteDocumentoPagadoCliente)
                pImpreso.EscribirTexto(StrTit3 & StrImporteDocumentoPendienteCliente)
                pImpreso.EscribirTexto(pVar.Ralla)
            End If


            ' The grand total block is skipped when the document grand total is exactly zero. That
            ' happens with no rows, and also when totals cancel out, even if paid amounts are
            ' non-zero.
            If ImporteTotalGeneralDocumento <> 0 Then
                StrImporteDocumentoCliente = sDecimal(ImporteTotalGeneralDocumento, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrImporteDocumentoPagadoCliente = sDecimal(ImporteTotalGeneralDocumentoPagado, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrImporteDocumentoPendienteCliente = sDecimal(ImporteTotalGeneralDocumentoPendiente, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ' These labels are fixed Spanish text at 26 characters instead of translated
                ' texts, so the grand total lines are 33 characters wide.
                StrTit1 = sString("TOTAL GENERAL DOCUMENTOS", 26, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrTit2 = sString("TOTAL GENERAL PAGADO", 26, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrTit3 = sString("TOTAL GENERAL PENDIENTE", 26, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                pImpreso.EscribirTexto(StrTit1 & StrImporteDocumentoCliente)
                pImpreso.EscribirTexto(StrTit2 & StrImporteDocumentoPagadoCliente)
                pImpreso.EscribirTexto(StrTit3 & StrImporteDocumentoPendienteCliente)
                pImpreso.EscribirTexto(pVar.Ralla)
            End If

            ' The closing text is centred across the effective width and is printed even when no
            ' documents were listed.
            StrAux = sString(Traduc(5900), pVar.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            pImpreso.EscribirTexto(StrAux)
        End Sub

    End Class


    Partial Public Class CashDailyReportData
        Inherits ParameterListing
        ''' <summary>
        ''' Cash lines matching the built filter, ordered by Num_Concepto. They are read twice: once
        ''' to expand the sublines and once sorted by terminal for the payment summary.
        ''' </summary>
        Private CashLinesTable As New DsCaja.Caja_LineasDataTable
        ''' <summary>
        ''' Refilled once for each cash line, using that line's Terminal, Fecha and Linea as the
        ''' key.
        ''' </summary>
        Private CashSubLinesTable As New DsCaja.Caja_SubLineasDataTable
        ''' <summary>
        ''' Receives one row per subline visited and is bound as the main listing.
        ''' </summary>
        Private ListingTable As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Receives one row per terminal and payment method found, and is bound as the "ResumenFP"
        ''' sublisting.
        ''' </summary>
        Private PaymentSummaryTable As New DsInformes.FpDataTable

        ''' <summary>
        ''' Builds a WHERE text for Caja_Lineas from the listing option and the shift, loads the
        ''' lines and all clients, and expands each line into ListingTable rows. It then groups the
        ''' lines by terminal into PaymentSummaryTable and binds both tables to the report.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim dr As DsCaja.Caja_LineasRow
            Dim SBDr As DsCaja.Caja_SubLineasRow
            ' A running counter across all sublines of all lines. It is passed as the first column
            ' of each listing row.
            Dim mintLineasSub As Integer = 0

            ' Holds the terminal filter while the WHERE is built, and is later reused for each
            ' subline's terminal description.
            Dim mStrNumerosTerm As String = ""
            Dim mTablaCliente As New DsClientes.ClientesDataTable
            Dim Rows() As DataRow
            Dim mStrNombreFiscal As String = ""

            ' Stays empty if OpcionListar is none of 'T', 'L' or 'G'.
            Dim mStrWhere As String = ""

            'Select por turnos abiertos
            If ParametroSQL("OpcionListar") = "'T'" Then

                ' ParametroSQL returns values already quoted for SQL, which is why the comparisons
                ' include the single quotes. 'T' for Turno means all shifts, so no Turno condition
                ' is added.
                If ParametroSQL("Turno") = "'T'" Then  'Si piden todos los turnos
                    ' 'T' option: a plain terminal range between the initial and final terminal,
                    ' plus the date range and the fixed set of Num_Concepto values.
                    mStrWhere = "Terminal >= " + ParametroSQL("TerminalInicial") + " AND Terminal <= " + ParametroSQL("TerminalFinal") + " AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND (Num_Concepto = 102 Or Num_Concepto = 104 Or Num_Concepto = 105 or Num_Concepto = 103 Or Num_Concepto = 107 Or Num_Concepto = 111)"
                Else
                    mStrWhere = "Terminal >= " + ParametroSQL("TerminalInicial") + " AND Terminal <= " + ParametroSQL("TerminalFinal") + " AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND Turno = " + ParametroSQL("Turno") + " AND (Num_Concepto = 102 Or Num_Concepto = 104 Or Num_Concepto = 105 Or Num_Concepto = 103 Or Num_Concepto = 107 Or Num_Concepto = 111)"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then

                ' 'L' option: the terminal condition comes from TerminalMaintenanceValidator for
                ' the given range. The date and concept conditions are appended straight after it,
                ' starting with "AND".
                mStrNumerosTerm = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                ' An empty list "()" would leave an unusable condition, so it is replaced by
                ' "Terminal = 0" with surrounding spaces, which keeps the appended "AND"
                ' separated.
                If mStrNumerosTerm.Trim = "()" Then mStrNumerosTerm = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then  'Si piden todos los turnos
                    mStrWhere = mStrNumerosTerm + "AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND (Num_Concepto = 102 Or Num_Concepto = 104 Or Num_Concepto = 105 Or Num_Concepto = 103 Or Num_Concepto = 107 Or Num_Concepto = 111)"
                Else
                    mStrWhere = mStrNumerosTerm + "AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND Turno = " + ParametroSQL("Turno") + " AND (Num_Concepto = 102 Or Num_Concepto = 104 Or Num_Concepto = 105 Or Num_Concepto = 103 Or Num_Concepto = 107 Or Num_Concepto = 111)"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then

                ' 'G' option: the same pattern as 'L', but the terminal condition comes from
                ' GroupFilterBuilder.
                mStrNumerosTerm = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                If mStrNumerosTerm.Trim = "()" Then mStrNumerosTerm = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then  'Si piden todos los turnos
                    mStrWhere = mStrNumerosTerm + "AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND (Num_Concepto = 102 Or Num_Concepto = 104 Or Num_Concepto = 105 Or Num_Concepto = 103 Or Num_Concepto = 107 Or Num_Concepto = 111)"
                Else
                    mStrWhere = mStrNumerosTerm + "AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND Turno = " + ParametroSQL("Turno") + " AND (Num_Concepto = 102 Or Num_Concepto = 104 Or Num_Concepto = 105 Or Num_Concepto = 103 Or Num_Concepto = 107 Or Num_Concepto = 111)"
                End If
            End If
            ' The lines are loaded sorted by Num_Concepto, so the listing rows are added grouped
            ' by concept.
            Ta.FillMasivo(CashLinesTable, "*", "Caja_Lineas", mStrWhere, "Num_Concepto", False, True, "")
            ' The full client table is loaded once, so each client name lookup below runs in
            ' memory instead of querying per subline.
            Ta.FillMasivo(mTablaCliente, "*", "Clientes", "", "", False, True, "")

            For Each dr In CashLinesTable.Rows
                ' The subline key is the parent line's terminal, date (formatted by zSQL.Fecha)
                ' and line number.
                mStrWhere = "Terminal = " + dr.Terminal.ToString + " AND Fecha = " + zSQL.Fecha(dr.Fecha) + " AND Linea = " + dr.Linea.ToString
                Ta.FillMasivo(CashSubLinesTable, "*", "Caja_SubLineas", mStrWhere, "SubLinea", False, True, "")

                For Each SBDr In CashSubLinesTable.Rows
                    mintLineasSub = mintLineasSub + 1
                    mStrNombreFiscal = ""

                    ' When several clients share the code, the loop keeps the last one's
                    ' Nombre_Fiscal. With no match, the name stays empty, because it is cleared
                    ' for each subline.
                    Rows = mTablaCliente.Select("Codigo = '" & SBDr.Cod_Cliente & "'")
                    For i = 0 To Rows.Length - 1 Step 1
                        mStrNombreFiscal = CType(Rows(i), DsClientes.ClientesRow).Nombre_Fiscal
                    Next
                    ' The terminal description and the employee name are both looked up again for
                    ' every subline, even when they repeat.
                    mStrNumerosTerm = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(dr.Terminal)
                    Dim mStrNombreEmpleado As String

                    mStrNombreEmpleado = EmployeeMaintenance.ObtenerNombreEmpleado(SBDr.Empleado)

                    ' One listing row per subline. It combines date, terminal, concept and payment
                    ' method from the parent line with amount, client, employee, document and
                    ' description from the subline, and passes zeros in the unused numeric
                    ' columns.
                    ListingTable.AddGeneralRow(mintLineasSub, dr.Fecha, dr.Terminal, dr.Num_Concepto, dr.FormaPago, SBDr.Importe, SBDr.Cod_Cliente, SBDr.Empleado, 0, 0, 0, 0, 0, 0, 0, 0, 0, dr.Concepto, SBDr.Num_Documento, SBDr.Descripcion, mStrNombreFiscal, SBDr.DescripcionFP, mStrNumerosTerm, mStrNombreEmpleado, "", "", "")
                Next

            Next

            ' The arrays are indexed directly by payment method code, giving slots 0 to 99. Only
            ' slots 1 to 99 are ever written out, and a code above 99 would raise an index error.
            Dim SumImporteFP(99) As Decimal
            Dim dwDesFormaPago(99) As String
            Dim impEntrada(99) As Decimal
            ' Tracks the terminal whose amounts are being gathered, with 0 meaning none yet. A
            ' change away from a non-zero terminal triggers a flush.
            Dim varSumImporteFPTerm As Decimal = 0
            ' Sorting by terminal makes each terminal's lines contiguous, so one flush per
            ' terminal change covers all of its payment methods.
            For Each dr In CashLinesTable.Select("", "Terminal")
                ' On a terminal change, one summary row is written for each payment method that
                ' appeared. The arrays are then cleared so the next terminal starts from zero.
                If varSumImporteFPTerm <> 0 And dr.Terminal <> varSumImporteFPTerm Then
                    For i1 = 1 To 99 Step 1
                        If SumImporteFP(i1) > 0 Then
                            PaymentSummaryTable.AddFpRow(CDec(i1), zSQL.FechaMinima(), SumImporteFP(i1), impEntrada(i1), 0, 0, 0, 0, dwDesFormaPago(i1), " ", " ", varSumImporteFPTerm)
                        End If
                    Next
                    For j1 = 1 To 99 Step 1
                        SumImporteFP(j1) = 0
                        dwDesFormaPago(j1) = ""
                        impEntrada(j1) = 0
                    Next
                End If

                ' This slot stores the payment method code itself rather than an amount, so a
                ' positive entry simply marks that the method appeared. That mark is what the ">
                ' 0" checks test, and the code is also what reaches the summary row.
                SumImporteFP(CInt(dr.FormaPago)) = dr.FormaPago
                dwDesFormaPago(CInt(dr.FormaPago)) = dr.Desc_FormaPago
                ' The net amount per method is inflows minus outflows. For example, lines with 50
                ' in and then 20 out for method 1 leave 30, which is written with the terminal
                ' number when the next terminal starts.
                impEntrada(CInt(dr.FormaPago)) += CType(dr.Importe_Entrada, Decimal)
                impEntrada(CInt(dr.FormaPago)) -= CType(dr.Importe_Salida, Decimal)
                ' Remembered after the amounts are added, so the comparison at the top of the loop
                ' sees the previous line's terminal.
                varSumImporteFPTerm = dr.Terminal

            Next

            Dim ind As Integer

            ' Flushes the last terminal, which the loop never closes because no terminal change
            ' follows it. With no cash lines, nothing is added here.
            For ind = 1 To 99
                If SumImporteFP(ind) > 0 Then
                    PaymentSummaryTable.AddFpRow(CDec(ind), zSQL.FechaMinima(), SumImporteFP(ind), impEntrada(ind), 0, 0, 0, 0, dwDesFormaPago(ind), " ", " ", varSumImporteFPTerm)
                End If
            Next

            ' Binding happens after both tables are complete. The sublisting name "ResumenFP" must
            ' match the name the report layout expects.
            EnlazarListado(ListingTable)
            EnlazarSublistado("ResumenFP", PaymentSummaryTable)

        End Sub

    End Class


End Class
