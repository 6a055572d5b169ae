' Builds a sales listing that groups each terminal's documents by date and by runs of
' consecutively numbered documents within a series. Each run gets its VAT bases and quotas at the
' 4, 10 and 21 rates and its payment totals spread over up to four columns. GenerarDatos loads the
' document headers and their payment rows with one shared filter built from the listing
' parameters, collects the distinct payment codes, terminals and dates, then walks every terminal
' and date combination to fill the main table. A second pass over all documents fills a VAT
' summary. The payment rows fill a payment summary, where any gap between document totals and
' payments net of tips becomes a pending-collection line, and column captions, terminal
' descriptions and the negated tip total are passed as parameters before the three tables are
' bound.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports

#Region "Informes"

    ' Informe de documentos por terminal y fecha con desglose de IVA y formas de pago
    Public Class PaymentVatReport
        Inherits ParameterListing

        ''' <summary>
        ''' Works only on local state: every accumulator is declared here, so each call starts from
        ''' zeroed arrays and empty tables.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim TotalFra As Decimal
            Dim Propina As Decimal
            Dim TablaDocs As New DsDocumentos.Documentos_CabeceraDataTable
            Dim TablaFP As New DsInformes.FpDataTable
            Dim Tabla As New DsInformes.GeneralDataTable
            Dim TablaIva As New DsInformes.IvaDataTable
            Dim TablaTickets As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim FilaTickets As DsInformesPuente.DtFormasPagoNuevoRow
            ' Indexed by payment code through CInt. FormasPago marks which codes appeared, TotalFP
            ' sums their amounts and TotDocFp counts their payment rows, so a code can only be
            ' stored if it lies between 0 and 99.
            Dim FormasPago(99) As Decimal
            Dim FormasPagoCadena(99) As String
            Dim TotalFP(99) As Decimal
            Dim TotDocFp(99) As Decimal
            Dim FilaDoc As DsDocumentos.Documentos_CabeceraRow
            Dim Hay As Boolean = False
            Dim PorFechaFra As Boolean
            Dim CampoFecha As String

            ' FechaPor = 1 filters and groups on the system date column; any other value uses the
            ' document date, and PorFechaFra later tells the report which one was used.
            If ParametroInt("FechaPor") = 1 Then
                PorFechaFra = True
                CampoFecha = "Fecha_Sistema"
            Else
                PorFechaFra = False
                CampoFecha = "Fecha"
            End If

            Dim Condicion As String = ""
            ' ParametroSQL values are compared in their quoted SQL form. Shift 'T' drops the shift
            ' filter, while any other shift keeps its own documents plus those stored with shift
            ' 0. Both branches exclude type 3 documents and keep only customer code 0.
            If ParametroSQL("Turno") = "'T'" Then
                Condicion = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " &
                    ParametroSQL("TerminalFinal") & " AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") &
                    " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal") & " AND (Codigo_Cliente =0)"
            Else
                Condicion = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " &
                    ParametroSQL("TerminalFinal") & " AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") &
                    " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal") & " AND (Turno = " &
                    ParametroSQL("Turno") & " OR Turno = 0) AND (Codigo_Cliente = 0)"
            End If

            ' The later Select calls impose their own sort orders, so the grouping below does not
            ' depend on the order in which rows are loaded here.
            Ta.FillMasivo(TablaDocs, "*", "Documentos_Cabecera", Condicion, "Terminal,Fecha,Numero", False, True, "")

            ' Payment rows are fetched with the same condition string, so both tables cover the
            ' same terminals, dates and shift.
            TablaTickets = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(Condicion)

            'Recopilo las formas de pago ordenadas
            Dim FpFp() As Decimal = Nothing
            ' Walking payment rows sorted by code, FpFp collects each distinct code once, in
            ' ascending order. FpCab starts at 0, so code 0 is never recorded while it sorts
            ' first. Later only FpFp(0) to FpFp(2) are read, to decide which codes get their own
            ' column.
            Dim FpCab As Decimal = 0
            Dim FpFinal As Integer = -1

            For Each FilaTickets In TablaTickets.Select("", "Forma_Pago")
                If FilaTickets.Forma_Pago <> FpCab Then
                    FpCab = FilaTickets.Forma_Pago
                    FpFinal = FpFinal + 1
                    ' Every branch sizes FpFp to FpFinal + 1 elements; Preserve keeps the codes
                    ' already stored.
                    If FpFinal = 0 Then
                        ReDim FpFp(0)
                    ElseIf FpFinal <= 4 Then
                        ReDim Preserve FpFp(FpFinal)
                    End If

                    If FpFinal > 4 Then
                        ReDim Preserve FpFp(FpFinal)
                    End If
                    FpFp(FpFinal) = FilaTickets.Forma_Pago
                End If
            Next

            'Terminales
            Dim PosTerm As Integer = -1
            ' 0 means no terminal seen yet. An entry is appended only when the terminal changes in
            ' the sorted walk, giving one entry per distinct terminal in ascending order, with its
            ' description at the same index.
            Dim Terminal As Decimal = 0
            Dim CodigosTerminal() As Decimal = Nothing
            Dim DescTerminales() As String = Nothing

            For Each FilaDoc In TablaDocs.Select("", "Terminal")
                If FilaDoc.Terminal <> Terminal Then
                    Terminal = FilaDoc.Terminal
                    PosTerm = PosTerm + 1
                    If PosTerm = 0 Then
                        ReDim CodigosTerminal(0)
                        ReDim DescTerminales(0)
                    Else
                        ReDim Preserve CodigosTerminal(PosTerm)
                        ReDim Preserve DescTerminales(PosTerm)
                    End If
                    CodigosTerminal(PosTerm) = Terminal
                    DescTerminales(PosTerm) = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Terminal)
                End If
            Next

            'Fechas
            Dim PosFechas As Integer = -1
            ' A date earlier than any document, so the first row always opens a new entry and
            ' ArrFechas ends up holding each distinct date once, in ascending order.
            Dim VarFechas As Date = CDate("01/01/1500")
            Dim ArrFechas() As Date = Nothing
            Dim PorTerminal As Decimal = 0

            For Each FilaDoc In TablaDocs.Select("", CampoFecha)
                ' The column read here must match CampoFecha, which set the sort order; only then
                ' are equal dates adjacent and stored once.
                If PorFechaFra Then
                    If FilaDoc.Fecha_Sistema <> VarFechas Then
                        VarFechas = FilaDoc.Fecha_Sistema
                        PosFechas = PosFechas + 1
                        If PosFechas = 0 Then
                            ReDim ArrFechas(0)
                        Else
                            ReDim Preserve ArrFechas(PosFechas)
                        End If
                        ArrFechas(PosFechas) = VarFechas
                    End If
                ElseIf FilaDoc.Fecha <> VarFechas Then
                    VarFechas = FilaDoc.Fecha
                    PosFechas = PosFechas + 1
                    If PosFechas = 0 Then
                        ReDim ArrFechas(0)
                    Else
                        ReDim Preserve ArrFechas(PosFechas)
                    End If
                    ArrFechas(PosFechas) = VarFechas
                End If
            Next

            ' Per-line accumulators. DocBases holds the VAT rate of each slot, DocBasesValor and
            ' DocCuotas its summed base and quota, and DocBasesHay whether the slot was used.
            ' Libre numbers output rows across the whole listing, and TotalDocumento sums document
            ' totals for the later payment check.
            Dim NumerosDocsFin As String = ""
            Dim NumerosDocs As String = ""
            Dim NumDocs As Integer = 0
            Dim SeriesLinea As String = ""
            Dim DocBases(99) As Decimal
            Dim DocBasesValor(99) As Decimal
            Dim DocCuotas(99) As Decimal
            Dim DocBasesHay(99) As Boolean
            Dim Libre As Integer = 0
            Dim TotalDocumento As Decimal = 0
            Dim Pos As Integer = 0
            Dim SerieA As String = ""

            Dim NumDocsFp As Integer
            Dim Contador As Integer
            Dim LineasFp As Integer
            Dim FpCad1 As Decimal
            Dim FpCad2 As Decimal
            Dim FpCad3 As Decimal
            Dim FpCad4 As Decimal
            Dim DocB1 As Decimal
            Dim DocB2 As Decimal
            Dim DocB3 As Decimal
            Dim DocC1 As Decimal
            Dim DocC2 As Decimal
            Dim DocC3 As Decimal
            Dim SiguienteNumero As Decimal
            Dim Fpok As Boolean

            ' One pass per terminal and date. A combination with no documents collects no bases
            ' and so adds no row.
            For NTerm As Integer = 0 To PosTerm
                For NFecha As Integer = 0 To PosFechas

                    ' SerieA = "" and SiguienteNumero = 0 mean no document is open yet, so the
                    ' first row of each terminal and date can never close a line.
                    SeriesLinea = ""
                    NumDocs = 0
                    NumerosDocs = ""
                    SerieA = ""
                    SiguienteNumero = 0
                    Fpok = False

                    ' Rows come sorted by series only, so a line closes when the series changes or
                    ' when a number breaks the consecutive run.
                    For Each FilaDoc In TablaDocs.Select(CampoFecha & " = " & zSQL.FechaMem(ArrFechas(NFecha)) & " AND Terminal = " & CodigosTerminal(NTerm), "Serie")

                        ' Summed over every document visited across all terminals and dates, and
                        ' never reset.
                        TotalDocumento = TotalDocumento + FilaDoc.Total_Documento

                        ' And binds tighter than OrElse, so this reads (series known and changed)
                        ' OrElse (next number expected and this one differs). Example: A-5, A-6,
                        ' A-8 breaks at A-8 because 7 was expected; a change from series A to B
                        ' breaks as well.
                        If SerieA <> "" And SerieA <> FilaDoc.Serie OrElse SiguienteNumero <> 0 And FilaDoc.Numero <> SiguienteNumero Then

                            ' Fpok marks a break caused by a number gap inside the same series.
                            ' Payments are fetched per series, date and terminal, not per run, so
                            ' such a line gets zero payment columns and the series' payments
                            ' appear once, on the line that closes the series.
                            If SerieA = FilaDoc.Serie And SiguienteNumero <> 0 And FilaDoc.Numero <> SiguienteNumero Then
                                Fpok = True
                            Else
                                Fpok = False
                            End If

                            ' Uses SerieA, the series of the line being closed, not that of the
                            ' current row; amounts are summed per payment code.
                            For Each FilaTickets In TablaTickets.Select("Serie = " & zSQL.Cadena(SerieA) & " AND Fecha = " & zSQL.FechaMem(ArrFechas(NFecha)) & " AND Terminal = " & CodigosTerminal(NTerm))
                                FormasPago(CInt(FilaTickets.Forma_Pago)) = FilaTickets.Forma_Pago
                                TotalFP(CInt(FilaTickets.Forma_Pago)) += FilaTickets.Importe_Pago
                            Next

                            Contador = 0
                            FpCad1 = 0
                            FpCad2 = 0
                            FpCad3 = 0
                            FpCad4 = 0

                            ' Codes equal to the first three entries of FpFp go to columns 1 to 3,
                            ' and every other code is added into column 4. Example: with FpFp =
                            ' {1, 2, 5, 7}, code 5 lands in column 3 and code 7 in column 4.
                            ' FormasPago is never cleared, so codes from earlier lines are visited
                            ' again but add zero after the reset below.
                            For i As Integer = 0 To 99
                                If FormasPago(i) > 0 Then
                                    LineasFp = 4
                                    For j As Integer = 0 To 2
                                        If FormasPago(i) = FpFp(j) Then
                                            LineasFp = j + 1
                                            Exit For
                                        End If
                                    Next

                                    Select Case LineasFp
                                        Case 1 : FpCad1 = TotalFP(i)
                                        Case 2 : FpCad2 = TotalFP(i)
                                        Case 3 : FpCad3 = TotalFP(i)
                                        Case Else
                                            FpCad4 = FpCad4 + TotalFP(i)
                                    End Select
                                End If
                            Next

                            ' TotalFP must be zero before the next line accumulates and before the
                            ' final payment summary reuses it.
                            For FpReset As Integer = 0 To 99
                                TotalFP(FpReset) = 0
                            Next
                            ' SeriesLinea already holds the first document number, so this yields
                            ' a range such as first-last; NumerosDocs and NumerosDocsFin keep the
                            ' two ends separately.
                            SeriesLinea = SeriesLinea & "-" & NumerosDocsFin

                            NumDocsFp = NumDocs

                            '***Variables para rellenar la línea a añadir
                            DocB1 = 0
                            DocB2 = 0
                            DocB3 = 0
                            DocC1 = 0
                            DocC2 = 0
                            DocC3 = 0

                            ' Only slots at rates 4, 10 and 21 feed the three base and quota
                            ' column pairs. A slot at any other rate still sets Hay, but its
                            ' amounts are not shown on the line.
                            Hay = False
                            For Fp As Integer = 0 To 99
                                If DocBasesHay(Fp) Then
                                    If DocBases(Fp) = 4 Then
                                        DocB1 = DocB1 + DocBasesValor(Fp)
                                        DocC1 = DocC1 + DocCuotas(Fp)
                                    End If
                                    If DocBases(Fp) = 10 Then
                                        DocB2 = DocB2 + DocBasesValor(Fp)
                                        DocC2 = DocC2 + DocCuotas(Fp)
                                    End If
                                    If DocBases(Fp) = 21 Then
                                        DocB3 = DocB3 + DocBasesValor(Fp)
                                        DocC3 = DocC3 + DocCuotas(Fp)
                                    End If
                                    Hay = True
                                End If
                            Next

                            ' A line is written only when at least one VAT slot was used, so a run
                            ' whose documents have every base at zero produces no row.
                            If Hay Then
                                Libre = Libre + 1
                                If Fpok Then
                                    Tabla.AddGeneralRow(New Decimal(Libre), ArrFechas(NFecha), DocB1, DocC1, DocB2, DocC2, DocB3, DocC3, 0D, 0D, 0D, 0D, NumDocsFp, CInt(PorTerminal), 0, 0, 0, SeriesLinea, NumerosDocs, NumerosDocsFin, SerieA, DescTerminales(NTerm), "", "", "", "", "")
                                Else
                                    Tabla.AddGeneralRow(New Decimal(Libre), ArrFechas(NFecha), DocB1, DocC1, DocB2, DocC2, DocB3, DocC3, FpCad1, FpCad2, FpCad3, FpCad4, NumDocsFp, CInt(PorTerminal), 0, 0, 0, SeriesLinea, NumerosDocs, NumerosDocsFin, SerieA, DescTerminales(NTerm), "", "", "", "", "")
                                End If

                                NumDocsFp = 0
                                FpCad1 = 0
                                FpCad2 = 0
                                FpCad3 = 0
                                FpCad4 = 0
                            End If

                            ' Clears the VAT slots so the document that triggered the break,
                            ' processed just below, starts the next line.
                            For i As Integer = 0 To 99
                                DocBases(i) = 0
                                DocBasesValor(i) = 0
                                DocCuotas(i) = 0
                                DocBasesHay(i) = False
                            Next

                            SeriesLinea = ""
                            NumDocs = 0
                            NumerosDocs = ""
                        End If

                        'Preparo las bases imponibles,
                        'Pos variable que se utiliza
                        'en el bucle para moverse
                        'entre resultados.
                        If FilaDoc.Base1 <> 0 Then
                            ' Slot search: stop at the slot already holding this rate; otherwise
                            ' Pos ends one past the last slot with a non-zero base. Example: slot
                            ' 0 holds 21 with base 100. A base at 10 passes slot 0 (Pos = 1),
                            ' finds slot 1 empty and goes there, while a later base at 21 stops at
                            ' slot 0.
                            Pos = 0
                            For n As Integer = 0 To 99
                                If DocBases(n) = FilaDoc.IVA1 Then
                                    Pos = n
                                    Exit For
                                End If
                                If DocBasesValor(n) <> 0 Then Pos = n + 1
                            Next
                            DocBases(Pos) = FilaDoc.IVA1
                            DocBasesValor(Pos) += FilaDoc.Base1
                            DocCuotas(Pos) += FilaDoc.Importe_IVA1
                            DocBasesHay(Pos) = True
                        End If

                        ' Same slot search as for the first base; bases of one document with equal
                        ' rates share a slot with each other and with earlier documents.
                        If FilaDoc.Base2 <> 0 Then
                            Pos = 0
                            For n As Integer = 0 To 99
                                If DocBases(n) = FilaDoc.IVA2 Then
                                    Pos = n
                                    Exit For
                                End If
                                If DocBasesValor(n) <> 0 Then Pos = n + 1
                            Next
                            DocBases(Pos) = FilaDoc.IVA2
                            DocBasesValor(Pos) += FilaDoc.Base2
                            DocCuotas(Pos) += FilaDoc.Importe_IVA2
                            DocBasesHay(Pos) = True
                        End If

                        If FilaDoc.Base3 <> 0 Then
                            Pos = 0
                            For n As Integer = 0 To 99
                                If DocBases(n) = FilaDoc.IVA3 Then
                                    Pos = n
                                    Exit For
                                End If
                                If DocBasesValor(n) <> 0 Then Pos = n + 1
                            Next
                            DocBases(Pos) = FilaDoc.IVA3
                            DocBasesValor(Pos) += FilaDoc.Base3
                            DocCuotas(Pos) += FilaDoc.Importe_IVA3
                            DocBasesHay(Pos) = True
                        End If

                        If FilaDoc.Base4 <> 0 Then
                            Pos = 0
                            For n As Integer = 0 To 99
                                If DocBases(n) = FilaDoc.IVA4 Then
                                    Pos = n
                                    Exit For
                                End If
                                If DocBasesValor(n) <> 0 Then Pos = n + 1
                            Next
                            DocBases(Pos) = FilaDoc.IVA4
                            DocBasesValor(Pos) += FilaDoc.Base4
                            DocCuotas(Pos) += FilaDoc.Importe_IVA4
                            DocBasesHay(Pos) = True
                        End If

                        If FilaDoc.Base5 <> 0 Then
                            Pos = 0
                            For n As Integer = 0 To 99
                                If DocBases(n) = FilaDoc.IVA5 Then
                                    Pos = n
                                    Exit For
                                End If
                                If DocBasesValor(n) <> 0 Then Pos = n + 1
                            Next
                            DocBases(Pos) = FilaDoc.IVA5
                            DocBasesValor(Pos) += FilaDoc.Base5
                            DocCuotas(Pos) += FilaDoc.Importe_IVA5
                            DocBasesHay(Pos) = True
                        End If

                        ' The first document of a line sets its starting number. The fields below
                        ' always reflect the last document read, which the next break or the final
                        ' flush uses.
                        If SeriesLinea = "" Then
                            SeriesLinea = FilaDoc.Numero_Documento
                        End If
                        If NumerosDocs = "" Then
                            NumerosDocs = FilaDoc.Numero_Documento
                        End If
                        NumDocs = NumDocs + 1
                        NumerosDocsFin = FilaDoc.Numero_Documento
                        SerieA = FilaDoc.Serie
                        PorTerminal = FilaDoc.Terminal
                        ' Expected number of the next document in the run; any other number closes
                        ' the line.
                        SiguienteNumero = FilaDoc.Numero + 1

                    Next

                    'Apunto los totales faltantes del documento anterior
                    For Each FilaTickets In TablaTickets.Select("Serie = " & zSQL.Cadena(SerieA) & " AND Fecha = " & zSQL.FechaMem(ArrFechas(NFecha)) & " AND Terminal = " & CodigosTerminal(NTerm))
                        ' Final flush for the last open line of this terminal and date, using the
                        ' series of the last document read and repeating the break logic above.
                        FormasPago(CInt(FilaTickets.Forma_Pago)) = FilaTickets.Forma_Pago
                        TotalFP(CInt(FilaTickets.Forma_Pago)) += FilaTickets.Importe_Pago
                    Next

                    Contador = 0
                    FpCad1 = 0
                    FpCad2 = 0
                    FpCad3 = 0
                    FpCad4 = 0

                    For i As Integer = 0 To 99
                        If FormasPago(i) > 0 Then
                            LineasFp = 4
                            For j As Integer = 0 To 2
                                If FormasPago(i) = FpFp(j) Then
                                    ' Same column mapping as in the break path: position j in FpFp
                                    ' gives column j + 1.
                                    LineasFp = j
                                    LineasFp = LineasFp + 1
                                    Exit For
                                End If
                            Next

                            Select Case LineasFp
                                Case 1 : FpCad1 = TotalFP(i)
                                Case 2 : FpCad2 = TotalFP(i)
                                Case 3 : FpCad3 = TotalFP(i)
                                Case Else
                                    FpCad4 = FpCad4 + TotalFP(i)
                            End Select
                        End If
                    Next

                    For FpReset As Integer = 0 To 99
                        TotalFP(FpReset) = 0
                    Next
                    SeriesLinea = SeriesLinea & "-" & NumerosDocsFin

                    NumDocsFp = NumDocs

                    '***Variables para rellenar la línea a añadir
                    DocB1 = 0
                    DocB2 = 0
                    DocB3 = 0
                    DocC1 = 0
                    DocC2 = 0
                    DocC3 = 0

                    Hay = False
                    For Fp As Integer = 0 To 99
                        If DocBasesHay(Fp) Then
                            If DocBases(Fp) = 4 Then
                                DocB1 = DocB1 + DocBasesValor(Fp)
                                DocC1 = DocC1 + DocCuotas(Fp)
                            End If
                            If DocBases(Fp) = 10 Then
                                DocB2 = DocB2 + DocBasesValor(Fp)
                                DocC2 = DocC2 + DocCuotas(Fp)
                            End If
                            If DocBases(Fp) = 21 Then
                                DocB3 = DocB3 + DocBasesValor(Fp)
                                DocC3 = DocC3 + DocCuotas(Fp)
                            End If
                            Hay = True
                        End If
                    Next

                    ' Unlike a line closed by a number gap, this final line always carries its
                    ' payment columns, because it is the last line of its series for this date and
                    ' terminal.
                    If Hay Then
                        Libre = Libre + 1
                        Tabla.AddGeneralRow(New Decimal(Libre), ArrFechas(NFecha), DocB1, DocC1, DocB2, DocC2, DocB3, DocC3, FpCad1, FpCad2, FpCad3, FpCad4, NumDocsFp, CInt(PorTerminal), 0, 0, 0, SeriesLinea, NumerosDocs, NumerosDocsFin, SerieA, DescTerminales(NTerm), "", "", "", "", "")

                        NumDocsFp = 0
                        FpCad1 = 0
                        FpCad2 = 0
                        FpCad3 = 0
                        FpCad4 = 0
                    End If

                    ' Clears slots so the next terminal and date start empty.
                    For i As Integer = 0 To 99
                        DocBases(i) = 0
                        DocBasesValor(i) = 0
                        DocCuotas(i) = 0
                        DocBasesHay(i) = False
                    Next

                Next
            Next

            'Pongo a cero todo el array que lo necesito para recalcular totales
            For i As Integer = 0 To 99
                ' The VAT arrays are reused for the summary over all documents, so they must start
                ' empty.
                DocBases(i) = 0
                DocBasesValor(i) = 0
                DocCuotas(i) = 0
                DocBasesHay(i) = False
            Next

            ' Keeps the terminal of the last row visited; that single value is stored on every VAT
            ' summary row.
            Dim Terminalt As Decimal = 0

            ' This pass ignores the grouping and visits every fetched document, adding its bases
            ' into rate slots and summing tips.
            For Each FilaDoc In TablaDocs.Rows
                Propina += FilaDoc.Propina

                If FilaDoc.Base1 <> 0 Then
                    Pos = 0
                    For n As Integer = 0 To 99
                        If DocBases(n) = FilaDoc.IVA1 Then
                            Pos = n
                            Exit For
                        End If
                        If DocBasesValor(n) <> 0 Then Pos = n + 1
                    Next
                    DocBases(Pos) = FilaDoc.IVA1
                    DocBasesValor(Pos) += FilaDoc.Base1
                    DocCuotas(Pos) += FilaDoc.Importe_IVA1
                    DocBasesHay(Pos) = True
                End If

                If FilaDoc.Base2 <> 0 Then
                    Pos = 0
                    For n As Integer = 0 To 99
                        If DocBases(n) = FilaDoc.IVA2 Then
                            Pos = n
                            Exit For
                        End If
                        If DocBasesValor(n) <> 0 Then Pos = n + 1
                    Next
                    DocBases(Pos) = FilaDoc.IVA2
                    DocBasesValor(Pos) += FilaDoc.Base2
                    DocCuotas(Pos) += FilaDoc.Importe_IVA2
                    DocBasesHay(Pos) = True
                End If

                If FilaDoc.Base3 <> 0 Then
                    Pos = 0
                    For n As Integer = 0 To 99
                        If DocBases(n) = FilaDoc.IVA3 Then
                            Pos = n
                            Exit For
                        End If
                        If DocBasesValor(n) <> 0 Then Pos = n + 1
                    Next
                    DocBases(Pos) = FilaDoc.IVA3
                    DocBasesValor(Pos) += FilaDoc.Base3
                    DocCuotas(Pos) += FilaDoc.Importe_IVA3
                    DocBasesHay(Pos) = True
                End If

                If FilaDoc.Base4 <> 0 Then
                    Pos = 0
                    For n As Integer = 0 To 99
                        If DocBases(n) = FilaDoc.IVA4 Then
                            Pos = n
                            Exit For
                        End If
                        If DocBasesValor(n) <> 0 Then Pos = n + 1
                    Next
                    DocBases(Pos) = FilaDoc.IVA4
                    DocBasesValor(Pos) += FilaDoc.Base4
                    DocCuotas(Pos) += FilaDoc.Importe_IVA4
                    DocBasesHay(Pos) = True
                End If

                If FilaDoc.Base5 <> 0 Then
                    Pos = 0
                    For n As Integer = 0 To 99
                        If DocBases(n) = FilaDoc.IVA5 Then
                            Pos = n
                            Exit For
                        End If
                        If DocBasesValor(n) <> 0 Then Pos = n + 1
                    Next
                    DocBases(Pos) = FilaDoc.IVA5
                    DocBasesValor(Pos) += FilaDoc.Base5
                    DocCuotas(Pos) += FilaDoc.Importe_IVA5
                    DocBasesHay(Pos) = True
                End If

                Terminalt = FilaDoc.Terminal
            Next

            'Totales IVA
            For Fp2 As Integer = 0 To 99
                If DocBasesHay(Fp2) Then
                    ' One summary row per used slot, carrying its rate, base and quota, with the
                    ' minimum date from zSQL as the date value.
                    TablaIva.AddIvaRow(New Decimal(Fp2), zSQL.FechaMinima(), DocBases(Fp2), DocBasesValor(Fp2), DocCuotas(Fp2), 0, 0, 0, " ", " ", " ", Terminalt)
                End If
            Next

            'Formas de pago
            For Each FilaTickets In TablaTickets.Select
                ' Totals over all payment rows: TotalFP per code, TotDocFp counts rows per code,
                ' and TotalFra sums every amount.
                FormasPago(CInt(FilaTickets.Forma_Pago)) = FilaTickets.Forma_Pago
                TotalFP(CInt(FilaTickets.Forma_Pago)) += FilaTickets.Importe_Pago
                TotDocFp(CInt(FilaTickets.Forma_Pago)) += 1
                TotalFra += FilaTickets.Importe_Pago
            Next

            'Veo si cuadra el importe de las Fp's con el total de las Facturas
            If Propina <> 0 Then
                ' Tips are taken out of the collected amount before it is compared with the
                ' document totals.
                TotalFra = TotalFra - Propina
            End If
            ' Any difference becomes pending collection under code 0. Example: documents total 500
            ' and payments 490 include a 10 tip, so TotalFra = 480 and 20 is added to TotalFP(0).
            If TotalFra <> TotalDocumento Then
                TotalFra = TotalDocumento - TotalFra
                TotalFP(0) += TotalFra
                TotDocFp(0) += 1
            End If

            Libre = 0
            ' Starts at 1 because slot 0 holds the pending-collection amount. Each code seen gets
            ' one row, numbered by Libre, which restarts here.
            For i As Integer = 1 To 99
                If FormasPago(i) > 0 Then
                    Libre = Libre + 1
                    FormasPagoCadena(i) = PaymentFormNames.FindPaymentMethod(FormasPago(i))
                    TablaFP.AddFpRow(New Decimal(Libre), zSQL.FechaMinima(), TotDocFp(i), TotalFP(i), FormasPago(i), 0, 0, 0, FormasPagoCadena(i), " ", " ", 0D)
                End If
            Next

            'Pendiente de cobro
            If TotalFP(0) <> 0 Then
                Libre = Libre + 1
                FormasPagoCadena(0) = "Pendiente de Cobro"
                ' Pending collection is given code 999, which lies outside the 0 to 99 range that
                ' real codes can occupy.
                TablaFP.AddFpRow(New Decimal(Libre), zSQL.FechaMinima(), TotDocFp(0), TotalFP(0), 999D, 0, 0, 0, FormasPagoCadena(0), " ", " ", 0D)
            End If

            Dim Fp1 As String = ""
            Dim Fp2A As String = ""
            Dim Fp3A As String = ""
            Dim Fp4A As String = ""
            Dim FpdesF As String

            ' Captions follow ascending code, the same order as FpFp, so FP1 to FP3 name the codes
            ' placed in columns 1 to 3. A fourth code sets FP4 to "Otras", matching the summed
            ' column 4, and the loop stops at the fifth.
            Contador = 0
            For i As Integer = 0 To 99
                If FormasPago(i) > 0 Then
                    Contador = Contador + 1
                    If Contador > 4 Then Exit For

                    FpdesF = PaymentFormNames.FindPaymentMethod(FormasPago(i))

                    Select Case Contador
                        Case 1
                            Fp1 = FpdesF
                        Case 2
                            Fp2A = FpdesF
                        Case 3
                            Fp3A = FpdesF
                        Case Else
                            Fp4A = "Otras"
                    End Select
                End If
            Next

            Dim DesTerminal As String
            ' Descriptions for both ends of the terminal range are passed as report parameters,
            ' whether or not documents exist for those terminals.
            DesTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalInicial"))
            Me.AsignarParametro("DescTermIni", DesTerminal, True)
            DesTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ParametroDec("TerminalFinal"))
            Me.AsignarParametro("DescTermFin", DesTerminal, True)

            Me.AsignarParametro("FP1", Fp1, True)
            Me.AsignarParametro("FP2", Fp2A, True)
            Me.AsignarParametro("FP3", Fp3A, True)
            Me.AsignarParametro("FP4", Fp4A, True)
            Me.AsignarParametro("PorFechaFra", PorFechaFra, True)

            ' The tip total is passed to the report with its sign reversed.
            Propina = Propina * -1
            Me.AsignarParametro("Propina", Propina, True)

            ' The main table feeds the listing, while the VAT and payment tables feed the
            ' sub-listings ResumenIva and ResumenFP.
            Me.EnlazarListado(Tabla)
            Me.EnlazarSublistado("ResumenIva", TablaIva)
            Me.EnlazarSublistado("ResumenFP", TablaFP)

        End Sub

    End Class

#End Region

End Class
