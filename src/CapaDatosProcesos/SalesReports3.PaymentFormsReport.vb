' Builds a sales report that breaks takings down by payment form and by VAT rate for a range of
' terminals, dates and shifts. GenerarDatos first turns the listing parameters into one filter
' string and passes it to both the document header load and the payment row load. It then collects
' the distinct payment codes, terminals and dates. Next it walks every terminal and date pair,
' groups the documents by series, and writes one detail row per VAT rate of each series, with the
' payment amounts spread over six columns. Finally it builds VAT and payment-form summaries over
' all documents, sets the column headers and the tip total as parameters, and binds the three
' tables.
Imports CapaDatos

Partial Public Class SalesReports3


    ''' <summary>PUENTE PARA EL INFORME DE FORMAS DE COBRO</summary>
    Public Class PaymentFormsReport
        Inherits ParameterListing
        ''' <summary>
        ''' Detail rows, one per VAT rate used within each terminal, date and series group. They are
        ''' filled in GenerarDatos and bound as the main listing.
        ''' </summary>
        Private ReportRows As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' VAT summary over all loaded documents, one row per distinct rate, bound to the
        ''' ResumenIva subreport.
        ''' </summary>
        Private VatSummaryTable As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Payment-form summary with a count and an amount per code, plus an unpaid remainder row,
        ''' bound to the ResumenFP subreport.
        ''' </summary>
        Private PaymentSummaryTable As New DsInformes.FpDataTable

    ''' <summary>
    ''' Does the whole job in one pass: filter, load, collect keys, write grouped rows, build
    ''' summaries, then bind. Rows are only ever appended to the three tables above.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()
        ''#Preparar Conjunto de Datos usando SQL y llamar
        ''Preparar Estructuras De Calculo y Bucles.
        ''Aprovechar para llenar Estructuras de Datos.
        Dim dt As New DsInformesPuente.DtFormasPagoNuevoDataTable
        Dim dt2 As New DsInformesDos.DtDocFPDataTable
        Dim drFP As DsInformesPuente.DtFormasPagoNuevoRow

        ' These arrays are indexed by the payment-form code itself, so every code must fall
        ' between 0 and 99. Slot 0 later also receives the amount not covered by any payment row.
        Dim vFormasPago(99) As Decimal
        Dim vDescFormaPago(99) As String
        Dim vImporteFormaPago(99) As Decimal
        ' Count of payment rows per code. It is filled only in the final pass over all payments.
        Dim vNumeroFPago(99) As Decimal

        Dim dt3 As New DsDocumentos.Documentos_CabeceraDataTable
        Dim dr As DsDocumentos.Documentos_CabeceraRow
        Dim vDocFin As String
        Dim vSQLGenerar As String = ""

        ' Parameter values arrive already quoted, hence the comparisons with 'T'. Every option
        ' adds the same Tipo, date and shift conditions and differs only in how terminals are
        ' chosen: a plain range for T, a locales filter for L, a terminal group filter for G. Any
        ' other option leaves the filter empty.
        Select Case ParametroSQL("OpcionListar")
            Case "'T'"
                ' A shift of T means all shifts. Any other shift also keeps documents whose shift
                ' is 0.
                If ParametroSQL("Turno") = "'T'" Then
                    vSQLGenerar = "Tipo <> 3 AND Terminal >= " + ParametroSQL("TerminalInicial") + " AND Terminal <= " + ParametroSQL("TerminalFinal") + " AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    vSQLGenerar = "Tipo <> 3 AND Terminal >= " + ParametroSQL("TerminalInicial") + " AND Terminal <= " + ParametroSQL("TerminalFinal") + " AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND (Turno = " + ParametroSQL("Turno") + " OR Turno = 0)"
                End If
            Case "'L'"
                Dim vSQLtermi As String = ""
                vSQLtermi = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty terminal list would leave "()" followed by AND, which is not a valid
                ' condition, so a condition on terminal 0 is used in its place.
                If vSQLtermi.Trim = "()" Then
                    vSQLtermi = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    vSQLGenerar = vSQLtermi + "AND Tipo <> 3 AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    vSQLGenerar = vSQLtermi + "AND Tipo <> 3 AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND (Turno = " + ParametroSQL("Turno") + " OR Turno = 0)"
                End If
            Case "'G'"
                Dim vSQLTer As String = ""
                vSQLTer = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' Same fallback as for the locales filter above.
                If vSQLTer.Trim = "()" Then
                    vSQLTer = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    vSQLGenerar = vSQLTer + "AND Tipo <> 3 AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    vSQLGenerar = vSQLTer + "AND Tipo <> 3 AND Fecha >= " + ParametroSQL("FechaInicial") + " AND Fecha <= " + ParametroSQL("FechaFinal") + " AND (Turno = " + ParametroSQL("Turno") + " OR Turno = 0)"
                End If
        End Select

        ' Headers come back ordered by terminal, date and number. The same filter string is passed
        ' to the payment row load on the next line.
        Ta.FillMasivo(dt3, "*", "Documentos_Cabecera", vSQLGenerar, "Terminal,Fecha,Numero", False, True, "")

        dt = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(vSQLGenerar)


        ' Collects the distinct payment codes in ascending order into vF. Because vTV starts at 0,
        ' code 0 counts as already seen and is not collected. Every new code is appended whichever
        ' branch runs, but only the first five get a column of their own later.
        Dim vF As Decimal() = Nothing
        Dim vV As Integer = -1
        Dim vTV As Decimal = 0
        For Each drFP In dt.Select("", "Forma_Pago")
            If drFP.Forma_Pago <> vTV Then
                vTV = drFP.Forma_Pago
                vV += 1
                If vV = 0 Then
                    ReDim vF(0)
                    vF(vV) = drFP.Forma_Pago
                Else
                    If vV <= 6 Then
                        ReDim Preserve vF(vV)
                        vF(vV) = drFP.Forma_Pago
                    End If
                End If
                If vV > 6 Then
                    ReDim Preserve vF(vV)
                    vF(vV) = drFP.Forma_Pago
                End If

            End If
        Next

        Dim i1 As Integer = -1
        Dim vT1 As Decimal = 0
        Dim vT As Decimal() = Nothing
        Dim vD As String() = Nothing
        ' Distinct terminals in ascending order, with each description kept at the same index in
        ' vD.
        For Each dr In dt3.Select("", "Terminal")
            If dr.Terminal <> vT1 Then
                vT1 = dr.Terminal
                i1 += 1
                If i1 = 0 Then
                    ReDim vT(0) : ReDim vD(0)
                Else
                    ReDim Preserve vT(i1) : ReDim Preserve vD(i1)
                End If
                vT(i1) = vT1
                vD(i1) = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(vT1)
            End If
        Next

        Dim vFechaAct As DateTime
        Dim J1 As Integer = -1
        ' Starting value that the first row's date is compared against, so the first date found is
        ' recorded.
        vFechaAct = "01/01/1500"
        Dim vF3 As DateTime() = Nothing
        Dim KParaSubt As Decimal = 0
        For Each dr In dt3.Select("", "Fecha")
            If dr.Fecha <> vFechaAct Then
                vFechaAct = dr.Fecha
                J1 += 1
                If J1 = 0 Then
                    ReDim vF3(0)
                Else
                    ReDim Preserve vF3(J1)
                End If
                vF3(J1) = vFechaAct
            End If
        Next


        Dim PPwr As Integer

        Dim vVN As String = ""
        Dim vFP As String = "" 'Esta es para la Forma de Pago
        Dim NLine As Integer = 0
        Dim vSerie As String = ""
        Dim Vtotal(99) As Decimal, Vbasei(99) As Decimal, Vivai(99) As Decimal, Vqiva(99) As Boolean, vnqiva As Integer
        Dim TotalDoc As Decimal = 0, rb As Integer = 0

        ' Every terminal and date pair is visited. A pair with no documents still reaches the
        ' flush at the bottom, with an empty series.
        For n1 As Integer = 0 To i1
            For n2 As Integer = 0 To J1
                vVN = ""
                PPwr = 0
                vFP = ""
                vSerie = ""
                ' Documents of one terminal and date, sorted by series so each series forms a
                ' consecutive run. A change of series flushes the run just finished. TotalDoc
                ' keeps a grand total for the pending-payment check further down.
                For Each dr In dt3.Select("Fecha = " + CapaUtil.zSQL.FechaMem(vF3(n2)) + " AND Terminal = " & vT(n1), "Serie")
                    TotalDoc += dr.Total_Documento
                    If vSerie = "" Then

                    Else
                        If vSerie = dr.Serie Then

                        Else

                            Dim arrOriginal6() As DsInformesPuente.DtFormasPagoNuevoRow
                            ' Flush of the previous series: its payment rows are summed per code
                            ' into vImporteFormaPago.
                            arrOriginal6 = dt.Select("Serie = " + CapaUtil.zSQL.Cadena(vSerie) + " AND Fecha = " + CapaUtil.zSQL.FechaMem(vF3(n2)) + " AND Terminal = " & vT(n1))

                            For Each drFP In arrOriginal6
                                vFormasPago(drFP.Forma_Pago) = drFP.Forma_Pago
                                vImporteFormaPago(drFP.Forma_Pago) += drFP.Importe_Pago
                            Next

                            Dim Nfp As Integer = 0
                            Dim vF1A As Decimal = 0
                            Dim vF2A As Decimal = 0
                            Dim vF3A As Decimal = 0
                            Dim vF4A As Decimal = 0
                            Dim vF5A As Decimal = 0
                            Dim vF6A As Decimal = 0
                            ' Maps each code to a column. The position of the code among the first
                            ' five entries of vF gives columns 1 to 5, and any other code goes to
                            ' column 6, which accumulates. For example, with vF = {1, 2, 4, 7, 9,
                            ' 12}, code 4 lands in column 3 and code 12 in column 6.
                            For m1 As Integer = 0 To 99
                                If vFormasPago(m1) > 0 Then
                                    Dim Y1 As Integer = 6
                                    For X1 As Integer = 0 To 4
                                        If vFormasPago(m1) = vF(X1) Then
                                            Y1 = X1 + 1
                                            Exit For
                                        End If
                                    Next
                                    Select Case Y1
                                        Case 1
                                            vF1A = vImporteFormaPago(m1)
                                        Case 2
                                            vF2A = vImporteFormaPago(m1)
                                        Case 3
                                            vF3A = vImporteFormaPago(m1)
                                        Case 4
                                            vF4A = vImporteFormaPago(m1)
                                        Case 5
                                            vF5A = vImporteFormaPago(m1)
                                        Case 6
                                            vF6A += vImporteFormaPago(m1)
                                    End Select
                                End If
                            Next

                            ' Amounts are cleared for the next group, but vFormasPago keeps its
                            ' flags, so codes seen earlier are visited again with zero amounts.
                            For m1 As Integer = 0 To 99
                                vImporteFormaPago(m1) = 0
                            Next

                            ' Document range label: the first number, a dash, then the last
                            ' number, e.g. 105-118.
                            vVN = vVN + "-" + vDocFin
                            Dim ctienes As Integer = PPwr
                            ' Writes one row per used VAT slot. The document count and the six
                            ' payment columns go only on the first row of the group and are zeroed
                            ' afterwards, so summing the rows does not count them more than once.
                            For m As Integer = 0 To 99
                                If vqiva(m) Then


                                    NLine += 1
                                    ' The base, the rate and the VAT amount are passed in that
                                    ' order, as held in vivai, vbasei and vtotal.
                                    ReportRows.AddGeneralRow(NLine, vF3(n2), vivai(m), vbasei(m), vtotal(m), KParaSubt, vF1A, vF2A, vF3A, vF4A, vF5A, vF6A,
                                            ctienes, 0, 0, 0, 0, vVN, vFP, vDocFin, vSerie, vD(n1), "", "", "", "", "")

                                    ctienes = 0
                                    vF1A = 0
                                    vF2A = 0
                                    vF3A = 0
                                    vF4A = 0
                                    vF5A = 0
                                    vF6A = 0

                                End If

                            Next

                            ' Slots are cleared so the next series starts its VAT breakdown from
                            ' nothing.
                            For m1 As Integer = 0 To 99
                                vbasei(m1) = 0
                                vivai(m1) = 0
                                vtotal(m1) = 0
                                vqiva(m1) = False
                            Next
                            vVN = ""
                            PPwr = 0
                            vFP = ""

                        End If

                    End If

                    ' Finds the slot for this rate: the first slot already holding the rate,
                    ' otherwise the slot after the last one with a nonzero base. With slot 0
                    ' holding rate 21 and base 100, rate 10 gets slot 1, and a later rate 21
                    ' returns slot 0. vbasei holds the rate, vivai the summed base and vtotal the
                    ' summed VAT. The same search repeats for each of the five base and rate
                    ' pairs.
                    If dr.Base1 <> 0 Then
                        vnqiva = 0
                        For m As Integer = 0 To 99
                            If vbasei(m) = dr.IVA1 Then
                                vnqiva = m
                                Exit For
                            Else
                                If vivai(m) <> 0 Then
                                    vnqiva = m + 1
                                End If
                            End If
                        Next

                        vbasei(vnqiva) = dr.IVA1
                        vivai(vnqiva) += dr.Base1
                        vtotal(vnqiva) += dr.Importe_IVA1
                        vqiva(vnqiva) = True
                    End If
                    If dr.Base2 <> 0 Then
                        vnqiva = 0
                        For m As Integer = 0 To 99
                            If vbasei(m) = dr.IVA2 Then
                                vnqiva = m
                                Exit For
                            Else

                                If vivai(m) <> 0 Then
                                    vnqiva = m + 1
                                End If
                            End If
                        Next

                        vbasei(vnqiva) = dr.IVA2
                        vivai(vnqiva) += dr.Base2
                        vtotal(vnqiva) += dr.Importe_IVA2
                        vqiva(vnqiva) = True
                    End If
                    If dr.Base3 <> 0 Then
                        vnqiva = 0
                        For m As Integer = 0 To 99
                            If vbasei(m) = dr.IVA3 Then
                                vnqiva = m
                                Exit For
                            Else

                                If vivai(m) <> 0 Then
                                    vnqiva = m + 1
                                End If
                            End If
                        Next

                        vbasei(vnqiva) = dr.IVA3
                        vivai(vnqiva) += dr.Base3
                        vtotal(vnqiva) += dr.Importe_IVA3
                        vqiva(vnqiva) = True
                    End If
                    If dr.Base4 <> 0 Then
                        vnqiva = 0
                        For m As Integer = 0 To 99
                            If vbasei(m) = dr.IVA4 Then
                                vnqiva = m
                                Exit For
                            Else
                                If vivai(m) <> 0 Then
                                    vnqiva = m + 1
                                End If
                            End If
                        Next

                        vbasei(vnqiva) = dr.IVA4
                        vivai(vnqiva) += dr.Base4
                        vtotal(vnqiva) += dr.Importe_IVA4
                        vqiva(vnqiva) = True
                    End If
                    If dr.Base5 <> 0 Then
                        vnqiva = 0
                        For m As Integer = 0 To 99
                            If vbasei(m) = dr.IVA5 Then
                                vnqiva = m
                                Exit For
                            Else
                                If vivai(m) <> 0 Then
                                    vnqiva = m + 1
                                End If
                            End If
                        Next

                        vbasei(vnqiva) = dr.IVA5
                        vivai(vnqiva) += dr.Base5
                        vtotal(vnqiva) += dr.Importe_IVA5
                        vqiva(vnqiva) = True
                    End If
                    ' The first document number of the group is kept. vDocFin is overwritten on
                    ' each row, so it ends as the last number.
                    If vVN = "" Then
                        vVN = dr.Numero_Documento
                    End If
                    If vFP = "" Then
                        vFP = dr.Numero_Documento
                    End If

                    ' Number of documents in the current series, reported on its first row.
                    PPwr += 1
                    vDocFin = dr.Numero_Documento
                    vSerie = dr.Serie


                    ' The terminal is passed as the subtotal key of each detail row.
                    KParaSubt = dr.Terminal

                Next

                Dim arrOriginal3() As DsInformesPuente.DtFormasPagoNuevoRow
                ' Flush of the last series of this terminal and date. It mirrors the in-loop
                ' flush, using its own set of column variables.
                arrOriginal3 = dt.Select("Serie = " + CapaUtil.zSQL.Cadena(vSerie) + " AND Fecha = " + CapaUtil.zSQL.FechaMem(vF3(n2)) + " AND Terminal = " & vT(n1))

                For Each drFP In arrOriginal3
                    vFormasPago(drFP.Forma_Pago) = drFP.Forma_Pago
                    vImporteFormaPago(drFP.Forma_Pago) += drFP.Importe_Pago
                Next

                Dim Nfp1 As Integer = 0
                Dim vF1A1 As Decimal = 0
                Dim vF2A1 As Decimal = 0
                Dim vF3A1 As Decimal = 0
                Dim vF4A1 As Decimal = 0
                Dim vF5A1 As Decimal = 0
                Dim vF6A1 As Decimal = 0
                For m1 As Integer = 0 To 99
                    If vFormasPago(m1) > 0 Then
                        Dim Y1 As Integer = 6
                        ' Same column mapping as in the in-loop flush: the first five codes of vF
                        ' give columns 1 to 5, and everything else accumulates in column 6.
                        For X1 As Integer = 0 To 4
                            If vFormasPago(m1) = vF(X1) Then
                                Y1 = X1
                                Y1 += 1
                                Exit For
                            End If
                        Next
                        Select Case Y1
                            Case 1
                                vF1A1 = vImporteFormaPago(m1)
                            Case 2
                                vF2A1 = vImporteFormaPago(m1)
                            Case 3
                                vF3A1 = vImporteFormaPago(m1)
                            Case 4
                                vF4A1 = vImporteFormaPago(m1)
                            Case 5
                                vF5A1 = vImporteFormaPago(m1)
                            Case 6
                                vF6A1 += vImporteFormaPago(m1)
                        End Select

                    End If
                Next

                ' Clears the amounts so the next terminal and date pair starts at zero.
                For m1 As Integer = 0 To 99
                    vImporteFormaPago(m1) = 0
                Next

                ' Builds the same first-dash-last label for the final series.
                vVN = vVN + "-" + vDocFin
                Dim ctienes1 As Integer = PPwr
                ' Same one-row-per-slot output as above, with the count and payment columns on the
                ' first row only.
                For m As Integer = 0 To 99
                    If vqiva(m) Then

                        NLine += 1
                        ReportRows.AddGeneralRow(NLine, vF3(n2), vivai(m), vbasei(m), vtotal(m), KParaSubt, vF1A1, vF2A1, vF3A1, vF4A1, vF5A1, vF6A1,
                                    ctienes1, 0, 0, 0, 0, vVN, vFP, vDocFin, vSerie, vD(n1), "", "", "", "", "")

                        ctienes1 = 0
                        vF1A1 = 0
                        vF2A1 = 0
                        vF3A1 = 0
                        vF4A1 = 0
                        vF5A1 = 0
                        vF6A1 = 0

                    End If

                Next

                ' Clears the slots before the next terminal and date pair.
                For m1 As Integer = 0 To 99
                    vbasei(m1) = 0
                    vivai(m1) = 0
                    vtotal(m1) = 0
                    vqiva(m1) = False
                Next


            Next

        Next

        ' Slots are cleared so the overall VAT summary below does not inherit the last group's
        ' totals.
        For u1 As Integer = 0 To 99
            vbasei(u1) = 0
            vivai(u1) = 0
            vtotal(u1) = 0
            vqiva(u1) = False
        Next


        ' Second pass over every loaded document in table order. It builds the overall VAT summary
        ' with the same slot search and sums the tips. TerminalQ1 ends as the terminal of the last
        ' row read.
        Dim Propinas As Decimal
        Dim TerminalQ1 As Decimal = 0
        For Each dr In dt3.Rows
            Propinas += dr.Propina
            If (dr.Base1 <> 0) Then
                rb = 0
                For nk1 As Integer = 0 To 99
                    If (vbasei(nk1)) = dr.IVA1 Then
                        rb = nk1
                        Exit For
                    Else
                        If (vivai(nk1) <> 0) Then
                            rb = nk1 + 1
                        End If
                    End If
                Next

                vbasei(rb) = dr.IVA1
                vivai(rb) += dr.Base1
                vtotal(rb) += dr.Importe_IVA1

                vqiva(rb) = True
            End If

            If (dr.Base2 <> 0) Then
                rb = 0
                For nk As Integer = 0 To 99
                    If (vbasei(nk)) = dr.IVA2 Then
                        rb = nk
                        Exit For
                    Else
                        If (vivai(nk) <> 0) Then
                            rb = nk + 1
                        End If
                    End If
                Next

                vbasei(rb) = dr.IVA2
                vivai(rb) += dr.Base2
                vtotal(rb) += dr.Importe_IVA2

                vqiva(rb) = True
            End If

            If (dr.Base3 <> 0) Then
                rb = 0
                For nk As Integer = 0 To 99
                    If (vbasei(nk)) = dr.IVA3 Then
                        rb = nk
                        Exit For
                    Else
                        If (vivai(nk) <> 0) Then
                            rb = nk + 1
                        End If
                    End If
                Next

                vbasei(rb) = dr.IVA3
                vivai(rb) += dr.Base3
                vtotal(rb) += dr.Importe_IVA3

                vqiva(rb) = True
            End If

            If (dr.Base4 <> 0) Then
                rb = 0
                For nk As Integer = 0 To 99
                    If (vbasei(nk)) = dr.IVA4 Then
                        rb = nk
                        Exit For
                    Else
                        If (vivai(nk) <> 0) Then
                            rb = nk + 1
                        End If
                    End If
                Next

                vbasei(rb) = dr.IVA4
                vivai(rb) += dr.Base4
                vtotal(rb) += dr.Importe_IVA4

                vqiva(rb) = True
            End If

            If (dr.Base5 <> 0) Then
                rb = 0
                For nk As Integer = 0 To 99
                    If (vbasei(nk)) = dr.IVA5 Then
                        rb = nk
                        Exit For
                    Else
                        If (vivai(nk) <> 0) Then
                            rb = nk + 1
                        End If
                    End If
                Next

                vbasei(rb) = dr.IVA5
                vivai(rb) += dr.Base5
                vtotal(rb) += dr.Importe_IVA5

                vqiva(rb) = True
            End If

            TerminalQ1 = dr.Terminal

        Next

        For scev As Integer = 0 To 99
            If vqiva(scev) = True Then
                ' The slot index serves as the row key. The date is the fixed minimum date because
                ' this summary is not per day.
                VatSummaryTable.AddIvaRow(scev, CapaUtil.zSQL.FechaMinima, vbasei(scev), vivai(scev), vtotal(scev), 0, 0, 0, " ", " ", " ", TerminalQ1)
            End If
        Next

        Dim ImporteCobro As Decimal
        Dim Contador As Integer
        ' Payment totals over all rows, regardless of terminal, date or series. Payment counts are
        ' taken only here.
        For Each drFP In dt.Select()
            vFormasPago(drFP.Forma_Pago) = drFP.Forma_Pago
            vImporteFormaPago(drFP.Forma_Pago) += drFP.Importe_Pago
            vNumeroFPago(drFP.Forma_Pago) += 1
            ImporteCobro += drFP.Importe_Pago
        Next

        ' Tips are taken out so the collected total can be compared with document totals. For
        ' example, documents of 100 and payments of 95 that include 5 of tips give 90, so 10 goes
        ' to slot 0 as pending.
        If Propinas <> 0 Then
            ImporteCobro -= Propinas
        End If

        ' A difference in either direction ends up in slot 0, so an overpayment gives a negative
        ' pending amount.
        If ImporteCobro <> TotalDoc Then
            ImporteCobro = TotalDoc - ImporteCobro
            vImporteFormaPago(0) += ImporteCobro
            vNumeroFPago(0) += 1
        End If

        Contador = 0
        ' Starts at 1 so that slot 0, the unmatched remainder, is written last with its own label
        ' and code 999.
        For KK As Integer = 1 To 99
            If vFormasPago(KK) > 0 Then
                Contador += 1
                vDescFormaPago(KK) = PaymentFormNames.FindPaymentMethod(vFormasPago(KK))
                PaymentSummaryTable.AddFpRow(Contador, CapaUtil.zSQL.FechaMinima, vNumeroFPago(KK), vImporteFormaPago(KK), vFormasPago(KK), 0, 0, 0, vDescFormaPago(KK), " ", " ", 0)

            End If
        Next
        'si hay algo en la caja no identificado
        If vImporteFormaPago(0) <> 0 Then
            Contador += 1
            vDescFormaPago(0) = "Pendiente de Cobro"
            PaymentSummaryTable.AddFpRow(Contador, CapaUtil.zSQL.FechaMinima, vNumeroFPago(0), vImporteFormaPago(0), 999, 0, 0, 0, vDescFormaPago(0), " ", " ", 0)
        End If

        Dim vFP1 As String = ""
        Dim vFP2 As String = ""
        Dim vFP3 As String = ""
        Dim vFP4 As String = ""
        Dim vFP5 As String = ""
        Dim vFP6 As String = ""

        Dim vX1 As Integer = 0
        ' Header names for the six columns. They are taken in ascending code order, like vF, so
        ' the k-th name matches the code placed in column k. The sixth code found sets the label
        ' Otras, and the loop stops at the seventh.
        For BZ As Integer = 0 To 99
            If vFormasPago(BZ) > 0 Then

                vX1 += 1
                If vX1 > 6 Then
                    Exit For
                End If
                Dim vDFP1 As String = PaymentFormNames.FindPaymentMethod(vFormasPago(BZ))
                Select Case vX1
                    Case 1
                        vFP1 = vDFP1
                    Case 2
                        vFP2 = vDFP1
                    Case 3
                        vFP3 = vDFP1
                    Case 4
                        vFP4 = vDFP1
                    Case 5
                        vFP5 = vDFP1
                    Case Else
                        vFP6 = "Otras"
                End Select
            End If
        Next
        ' Descriptions of the first and last terminal requested, for the report header.
        Dim Vdesc As String = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
        AsignarParametro("DescTermIni", Vdesc, True)
        Vdesc = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
        AsignarParametro("DescTermFin", Vdesc, True)

        AsignarParametro("FP1", vFP1, True)
        AsignarParametro("FP2", vFP2, True)
        AsignarParametro("FP3", vFP3, True)
        AsignarParametro("FP4", vFP4, True)
        AsignarParametro("FP5", vFP5, True)
        AsignarParametro("FP6", vFP6, True)
        ' Tips are passed to the report as a negative amount.
        Propinas = Propinas * -1
        AsignarParametro("Propina", Propinas, True)

        ' Binds the detail rows as the main listing and the two summaries to the subreports named
        ' ResumenIva and ResumenFP.
        EnlazarListado(ReportRows)
        EnlazarSublistado("ResumenIva", VatSummaryTable)
        EnlazarSublistado("ResumenFP", PaymentSummaryTable)
    End Sub
End Class


End Class
