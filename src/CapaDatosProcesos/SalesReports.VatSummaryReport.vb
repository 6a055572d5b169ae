' Builds a per-day, per-shift summary of document counts, totals, net amounts and VAT amounts for
' a terminal and date range, spread over at most three VAT rate columns. A grouped query returns
' one row per date, shift and trio of VAT rates. A first pass collects the distinct dates and
' every VAT rate seen, and picks the three lowest positive rates as the report's columns. A second
' pass walks each date's rows in shift order, adds up amounts per VAT rate and emits one output
' row whenever the shift changes or the date ends. The chosen rates also become column captions
' passed as report parameters.
Imports CapaUtil

Partial Public Class SalesReports

    Public Class VatSummaryReport
        Inherits ParameterListing

        ''' <summary>
        ''' Output rows go to the typed dtDatos. dtEspecial is untyped, and its columns are the
        ''' aliases in strSelect.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim dtDatos As New DsEspecialDos.DtInformeEspecial53DataTable
            Dim dtEspecial As New DataTable
            Dim rwEspecial As DataRow
            ' dtAux holds the previous row's date, and the fixed early start value makes the first
            ' row register as a new date. conFecha is the last filled index of dtArray and stays
            ' -1 while it is empty.
            Dim dtAux As Date = CDate("01/01/1900")
            Dim dtArray() As Date = Nothing
            Dim conFecha As Integer = -1
            Dim conDia As Integer
            Dim i As Integer
            ' ivaArray is indexed by the VAT rate converted to Integer and stores the rate itself,
            ' so every rate must convert to a value from 0 to 99; a rate of 100 would fall outside
            ' the array.
            Dim ivaArray(99) As Decimal
            Dim TotalDocumento, TotalSinIva, ContadorDocumentos As Decimal
            Dim ImporteIvaDocumentos() As Decimal
            Dim ContadorIvaDocumentos() As Decimal
            Dim ConContador As Integer
            Dim ImporteIvaDocumento1, ImporteIvaDocumento2, ImporteIvaDocumento3 As Decimal
            Dim DiaSemana, CodigoTurno As String
            Dim DescIva1, DescIva2, DescIva3 As String
            Dim strSelect As String
            Dim lista() As DataRow
            Dim ivaAux() As Decimal
            Dim conivaAux As Integer
            Dim dbAux As Decimal

            ' The non-aggregated columns Fecha, Turno and IVA1 to IVA3 are the same as the last
            ' argument of Ta.Fill, so each result row is one date, shift and rate trio. Net amount
            ' sums only Base1 to Base3.
            strSelect = "COUNT(Numero_Documento) As 'Contador_Documentos', " &
                        "Fecha As 'Fecha', " &
                        "Turno As 'Turno', " &
                        "SUM(Total_Documento) As 'Total_Documento', " &
                        "SUM(Base1 + Base2  + Base3) As 'Total_Sin_Iva', " &
                        "IVA1 As 'IVA1', " &
                        "IVA2 As 'IVA2', " &
                        "IVA3 As 'IVA3', " &
                        "SUM(Importe_IVA1) As 'Importe_IVA1', " &
                        "SUM(Importe_IVA2) As 'Importe_IVA2', " &
                        "SUM(Importe_IVA3) As 'Importe_IVA3'"
            Dim strWhere As String
            Dim contadorDto As Integer

            ' Only types 1, 2, 3 and 6 are counted, and no shift filter is applied, so every shift
            ' in the range appears.
            strWhere = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                       "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                       "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                       "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                       "(Tipo = 1 OR Tipo = 2 OR Tipo = 3 OR Tipo = 6)"
            Ta.Fill(dtEspecial, strSelect,
                    "Documentos_Cabecera",
                    strWhere,
                    "Fecha",
                    True, True,
                    "Fecha, Turno, IVA1, IVA2, IVA3")

            ' Sorting by Fecha lets the date list be built by comparing each row with the previous
            ' one. For example, rows dated 3, 3, 4 yield dtArray = {3, 4} and conFecha = 1.
            lista = dtEspecial.Select("", "Fecha")

            For i = 0 To lista.Length - 1

                rwEspecial = lista(i)

                If dtAux = CType(rwEspecial("Fecha"), Date) Then
                Else
                    conFecha += 1
                    ' The first entry needs a plain ReDim because dtArray starts as Nothing. Later
                    ' entries use ReDim Preserve to keep earlier dates.
                    If conFecha = 0 Then
                        ReDim dtArray(0)
                    Else
                        ReDim Preserve dtArray(conFecha)
                    End If
                    dtArray(conFecha) = CType(rwEspecial("Fecha"), Date)
                End If

                dtAux = CType(rwEspecial("Fecha"), Date)

                ' A rate of 0 writes 0 into slot 0, which the column selection below ignores.
                ivaArray(CType(rwEspecial("IVA1"), Integer)) = CType(rwEspecial("IVA1"), Decimal)
                ivaArray(CType(rwEspecial("IVA2"), Integer)) = CType(rwEspecial("IVA2"), Decimal)
                ivaArray(CType(rwEspecial("IVA3"), Integer)) = CType(rwEspecial("IVA3"), Decimal)

            Next

            ' Keeps the first three positive rates in ascending slot order. Rates seen 0, 4, 10,
            ' 21 give ivaAux = {4, 10, 21}, and a fourth positive rate would be left out. Unfilled
            ' entries stay 0 and mark unused columns.
            ReDim ivaAux(2)
            conivaAux = -1

            For i = 0 To 99
                If conivaAux = 2 Then
                    Exit For
                End If
                If ivaArray(i) > 0 Then
                    conivaAux = conivaAux + 1
                    ivaAux(conivaAux) = ivaArray(i)
                End If
            Next


            ' dbAux holds the shift being summed, and -1 means none yet. ImporteIvaDocumentos sums
            ' VAT per rate slot, while ContadorIvaDocumentos records which rate each slot holds,
            ' so a slot with no rows reads 0.
            dbAux = -1

            ReDim ImporteIvaDocumentos(99)
            ReDim ContadorIvaDocumentos(99)

            For conDia = 0 To conFecha
                ' With no query rows, conFecha is -1, this loop is skipped and dtDatos stays
                ' empty.
                lista = dtEspecial.Select("Fecha = " & zSQL.FechaMem(dtArray(conDia)), "Turno")
                For i = 0 To lista.Length - 1
                    rwEspecial = lista(i)
                    If dbAux = -1 Then
                    Else
                        If dbAux = CType(rwEspecial("Turno"), Decimal) Then
                        Else

                            ' A new shift flushes the previous one first. contadorDto numbers the
                            ' output rows across all dates and grows even when no row is added.
                            contadorDto = contadorDto + 1
                            ' Maps slots to columns by matching each slot's stored rate against
                            ' ivaAux. With 5 of VAT at 10 and 8 at 21, and ivaAux = {4, 10, 21},
                            ' the columns get 0, 5 and 8. The > 0 test stops empty slots from
                            ' matching an unused column.
                            For ConContador = 0 To 99
                                If ContadorIvaDocumentos(ConContador) = ivaAux(0) AndAlso ivaAux(0) > 0 Then
                                    ImporteIvaDocumento1 = ImporteIvaDocumentos(ConContador)
                                End If
                                If ContadorIvaDocumentos(ConContador) = ivaAux(1) AndAlso ivaAux(1) > 0 Then
                                    ImporteIvaDocumento2 = ImporteIvaDocumentos(ConContador)
                                End If
                                If ContadorIvaDocumentos(ConContador) = ivaAux(2) AndAlso ivaAux(2) > 0 Then
                                    ImporteIvaDocumento3 = ImporteIvaDocumentos(ConContador)
                                End If
                            Next


                            ' A row is written only when at least one rate column is in use, so if
                            ' every rate in the range is 0 the report has no rows.
                            If ivaAux(0) > 0 OrElse ivaAux(1) > 0 OrElse ivaAux(2) > 0 Then

                                CodigoTurno = ShiftDescriber.GetShiftDescription(dbAux)
                                ' This is the weekday name of the date in the current culture's
                                ' format, passed through Traducs.Traducs.PrimeraEnMayusculas.
                                DiaSemana = Traducs.Traducs.PrimeraEnMayusculas(dtArray(conDia).ToString("dddd"))

                                dtDatos.AddDtInformeEspecial53Row(contadorDto, dtArray(conDia), dbAux, DiaSemana, CodigoTurno, TotalSinIva, ContadorDocumentos, TotalDocumento,
                                         ImporteIvaDocumento1, ImporteIvaDocumento2, ImporteIvaDocumento3, ivaAux(0), ivaAux(1), ivaAux(2))
                            End If
                            ' All accumulators are cleared so the current row starts the new
                            ' shift. dbAux is set again at the end of this iteration.
                            TotalDocumento = 0
                            TotalSinIva = 0
                            ContadorDocumentos = 0
                            ImporteIvaDocumento1 = 0
                            ImporteIvaDocumento2 = 0
                            ImporteIvaDocumento3 = 0
                            dbAux = -1
                            For ConContador = 0 To 99
                                ImporteIvaDocumentos(ConContador) = 0
                                ContadorIvaDocumentos(ConContador) = 0
                            Next

                        End If


                    End If
                    ' This summing runs for every row, including one that just caused a flush. If
                    ' two rate columns of one row carry the same rate, they add into the same
                    ' slot.
                    ImporteIvaDocumentos(CType(rwEspecial("IVA1"), Integer)) += CType(rwEspecial("Importe_IVA1"), Decimal)
                    ImporteIvaDocumentos(CType(rwEspecial("IVA2"), Integer)) += CType(rwEspecial("Importe_IVA2"), Decimal)
                    ImporteIvaDocumentos(CType(rwEspecial("IVA3"), Integer)) += CType(rwEspecial("Importe_IVA3"), Decimal)

                    ContadorIvaDocumentos(CType(rwEspecial("IVA1"), Integer)) = CType(rwEspecial("IVA1"), Decimal)
                    ContadorIvaDocumentos(CType(rwEspecial("IVA2"), Integer)) = CType(rwEspecial("IVA2"), Decimal)
                    ContadorIvaDocumentos(CType(rwEspecial("IVA3"), Integer)) = CType(rwEspecial("IVA3"), Decimal)

                    TotalDocumento = TotalDocumento + CType(rwEspecial("Total_Documento"), Decimal)
                    TotalSinIva = TotalSinIva + CType(rwEspecial("Total_Sin_Iva"), Decimal)
                    ContadorDocumentos = ContadorDocumentos + CType(rwEspecial("Contador_Documentos"), Decimal)

                    dbAux = CType(rwEspecial("Turno"), Decimal)

                Next

                ' After the day's last row, the open shift has not been flushed yet, because the
                ' shift-change test only fires on a following row. This block repeats the flush
                ' for it.
                If dbAux = -1 Then
                Else

                    contadorDto = contadorDto + 1
                    For i = 0 To 99
                        If ContadorIvaDocumentos(i) = ivaAux(0) AndAlso ivaAux(0) > 0 Then
                            ImporteIvaDocumento1 = ImporteIvaDocumentos(i)
                        End If
                        If ContadorIvaDocumentos(i) = ivaAux(1) AndAlso ivaAux(1) > 0 Then
                            ImporteIvaDocumento2 = ImporteIvaDocumentos(i)
                        End If
                        If ContadorIvaDocumentos(i) = ivaAux(2) AndAlso ivaAux(2) > 0 Then
                            ImporteIvaDocumento3 = ImporteIvaDocumentos(i)
                        End If
                    Next

                    If ivaAux(0) > 0 OrElse ivaAux(1) > 0 OrElse ivaAux(2) > 0 Then

                        CodigoTurno = ShiftDescriber.GetShiftDescription(dbAux)
                        DiaSemana = Traducs.Traducs.PrimeraEnMayusculas(dtArray(conDia).ToString("dddd"))

                        dtDatos.AddDtInformeEspecial53Row(contadorDto, dtArray(conDia), dbAux, DiaSemana, CodigoTurno, TotalSinIva, ContadorDocumentos, TotalDocumento,
                                 ImporteIvaDocumento1, ImporteIvaDocumento2, ImporteIvaDocumento3, ivaAux(0), ivaAux(1), ivaAux(2))
                    End If

                End If

                ' Clears everything before the next date, so shifts never carry across days, even
                ' when consecutive days share a shift value.
                TotalDocumento = 0
                TotalSinIva = 0
                ContadorDocumentos = 0
                dbAux = -1
                ImporteIvaDocumento1 = 0
                ImporteIvaDocumento2 = 0
                ImporteIvaDocumento3 = 0
                For ConContador = 0 To 99
                    ImporteIvaDocumentos(ConContador) = 0
                    ContadorIvaDocumentos(ConContador) = 0
                Next
            Next

            DescIva1 = ""
            DescIva2 = ""
            DescIva3 = ""

            ' Column captions work like this: ivaAux(0) = 10 gives "IVA 10%". The decimal is
            ' formatted with the current culture, and unused columns keep an empty caption.
            If ivaAux(0) > 0 Then DescIva1 = "IVA " & ivaAux(0) & "%"
            If ivaAux(1) > 0 Then DescIva2 = "IVA " & ivaAux(1) & "%"
            If ivaAux(2) > 0 Then DescIva3 = "IVA " & ivaAux(2) & "%"

            AsignarParametro("DescIva1", DescIva1)
            AsignarParametro("DescIva2", DescIva2)
            AsignarParametro("DescIva3", DescIva3)

            ' CDec converts the SQL-formatted terminal parameter back to a number, so the terminal
            ' parameters must be plain numeric literals.
            AsignarParametro("NombreTerminalInicial", TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(ParametroSQL("TerminalInicial"))))
            AsignarParametro("NombreTerminalFinal", TerminalMaintenanceValidator.ObtenerDescripcionTerminal(CDec(ParametroSQL("TerminalFinal"))))

            AsignarParametro("Titulo", TituloListado)

            ' dtDatos is the only data source bound. The VAT captions, terminal names and title
            ' are passed as parameters.
            EnlazarListado(dtDatos)

        End Sub

    End Class

End Class
