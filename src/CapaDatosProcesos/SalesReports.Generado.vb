' Builds a VAT breakdown and a payment summary for the sales documents whose terminal and date
' fall within the report's parameter ranges. GenerarDatos reads the matching document headers and
' payment rows once, then collects the distinct dates and terminals. It walks every combination of
' operation type (1, then 6), terminal and date as one group. For each group it sums bases and VAT
' per rate into DtGeneral rows, and in a second pass sums payments per payment form into DtFP
' rows, adding a pending-collection row and a tips row. Both tables are bound to the listing and
' the ResumenFP sublisting only after every group is processed.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports
''' <summary>
''' Report whose data is produced entirely by GenerarDatos; parameter access and binding come from
''' the inherited ParameterListing.
''' </summary>
Public Class VatBreakdownReport
    Inherits ParameterListing

    ''' <summary>
    ''' The accumulator arrays are reused across groups, so each group's totals must be cleared
    ''' before the next group starts, as done at the end of each date loop.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()

        Dim DtDocumentos As New DsDocumentos.Documentos_CabeceraDataTable
        Dim DtIVA As New DsInformes.IvaDataTable
        Dim DtGeneral As New DsInformes.GeneralDataTable
        Dim DtDocumentosAux As New DsDocumentos.Documentos_CabeceraDataTable

        Dim DrDOC As DsDocumentos.Documentos_CabeceraRow

        Dim DtFormasPagoNuevo As New DsInformesPuente.DtFormasPagoNuevoDataTable

        Dim IdTer As Integer
        Dim IdFecha As Integer

        Dim TotalDocumento As Decimal
        Dim Serie As String

        Dim UltimoTerminal As Decimal
        Dim nTerminal As Decimal

        Dim i As Integer
        Dim j As Integer
        Dim UltimaFecha As Date

        Dim IvaIncluido As Integer

        Dim Consulta As String

        Dim TFecha As Integer
        Dim TTerminal As Integer

        Dim aFechas() As Date
        Dim aTerminales() As Decimal

        Dim PorcentajeIva() As Decimal
        Dim Bases() As Decimal
        Dim Cuotas() As Decimal

        Dim UltimoNumero As String


        ' The same filter string feeds both the header query and the payment query, so both sets
        ' cover exactly the same terminals and dates.
        Consulta = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal")
        Consulta = Consulta & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")


        'SE CREA LA TABLA VIRTUAL
        Ta.FillMasivo(CType(DtDocumentos, DataTable), "*", "Documentos_Cabecera", Consulta, "Fecha,Serie,Numero", False, True, "")

        DtFormasPagoNuevo = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(Consulta)

        ' A count of -1 means no date or terminal found yet; with no documents the group loops run
        ' For 0 To -1 and add no rows.
        TFecha = -1
        TTerminal = -1
        ' The year-1500 date and terminal -1 are sentinels that no real row should match, so the
        ' first row always starts a new entry.
        UltimaFecha = "01/01/1500"
        nTerminal = 0
        UltimoTerminal = -1

        ' Rows come sorted by Fecha, so comparing with the previous date alone collects each
        ' distinct date once, in ascending order; rows dated 3, 3, 5 give aFechas = {3, 5} and
        ' TFecha = 1.
        For Each DrDOC In DtDocumentos.Select("", "Fecha")
            If DrDOC.Fecha <> UltimaFecha Then
                UltimaFecha = DrDOC.Fecha
                TFecha = TFecha + 1

                If TFecha = 0 Then
                    ReDim aFechas(0)
                Else
                    ReDim Preserve aFechas(TFecha)
                End If

                aFechas(TFecha) = UltimaFecha
            End If
        Next
        ' The same distinct-value pass for terminals, sorted by Terminal, leaves aTerminales
        ' ascending and TTerminal as its last index.
        For Each DrDOC In DtDocumentos.Select("", "Terminal")
            If DrDOC.Terminal <> UltimoTerminal Then
                UltimoTerminal = DrDOC.Terminal
                TTerminal = TTerminal + 1
                If TTerminal = 0 Then
                    ReDim aTerminales(0)
                Else
                    ReDim Preserve aTerminales(TTerminal)
                End If


                aTerminales(TTerminal) = UltimoTerminal

            End If
        Next

        UltimoNumero = ""


        ' Up to 100 VAT-rate slots per group; slot k holds a rate in PorcentajeIva and its summed
        ' base and VAT in Bases and Cuotas.
        ReDim PorcentajeIva(99)
        ReDim Bases(99)
        ReDim Cuotas(99)


        ' Running row number for DtGeneral; it keeps counting across all groups.
        Dim Acumuladores As Integer
        Acumuladores = 0

        TotalDocumento = 0

        ParametroDec("TerminalInicial")
        ParametroDec("TerminalFinal")

        Dim IdentificadorOP As Integer


        ' Index 0 is unused; IdentificadorOP 1 and 2 pick document types 1 and 6, so every group
        ' of type 1 is emitted before any of type 6.
        Dim Operacion() As Integer
        ReDim Operacion(2)
        Operacion(1) = 1
        Operacion(2) = 6

        IvaIncluido = 0


        For IdentificadorOP = 1 To 2
            For IdTer = 0 To TTerminal
                For IdFecha = 0 To TFecha
                    Serie = ""
                    ' Each combination of type, terminal and date is one group; a group with no
                    ' documents leaves all bases at zero and adds no rows.
                    For Each DrDOC In DtDocumentos.Select("Terminal = " & aTerminales(IdTer) & " AND Fecha = " & zSQL.FechaMem(aFechas(IdFecha)) & " AND Tipo = " & Operacion(IdentificadorOP))
                        TotalDocumento = TotalDocumento + DrDOC.Total_Documento

                        ' Slot search: the first slot whose rate equals IVA1 wins; otherwise the
                        ' index ends one past the last slot with a nonzero base. With slots
                        ' holding 21 and 10, IVA1 = 4 moves the index to 1 at j=0 and 2 at j=1,
                        ' nothing later matches, so slot 2 gets rate 4; IVA1 = 10 stops at j=1.
                        If DrDOC.Base1 <> 0 Then
                            IvaIncluido = 0
                            For j = 0 To 99
                                If PorcentajeIva(j) = DrDOC.IVA1 Then
                                    IvaIncluido = j
                                    Exit For
                                End If
                                If Bases(j) <> 0 Then
                                    IvaIncluido = j + 1
                                End If
                            Next
                            PorcentajeIva(IvaIncluido) = DrDOC.IVA1
                            Bases(IvaIncluido) = Bases(IvaIncluido) + DrDOC.Base1
                            Cuotas(IvaIncluido) = Cuotas(IvaIncluido) + DrDOC.Importe_IVA1
                        End If
                        ' The same slot search for the second rate and base pair; the next three
                        ' blocks repeat it for pairs 3 to 5.
                        If DrDOC.Base2 <> 0 Then
                            IvaIncluido = 0
                            For j = 0 To 99
                                If PorcentajeIva(j) = DrDOC.IVA2 Then
                                    IvaIncluido = j
                                    Exit For
                                End If
                                If Bases(j) <> 0 Then
                                    IvaIncluido = j + 1
                                End If
                            Next
                            PorcentajeIva(IvaIncluido) = DrDOC.IVA2
                            Bases(IvaIncluido) = Bases(IvaIncluido) + DrDOC.Base2
                            Cuotas(IvaIncluido) = Cuotas(IvaIncluido) + DrDOC.Importe_IVA2
                        End If
                        If DrDOC.Base3 <> 0 Then
                            IvaIncluido = 0
                            For j = 0 To 99
                                If PorcentajeIva(j) = DrDOC.IVA3 Then
                                    IvaIncluido = j
                                    Exit For
                                End If
                                If Bases(j) <> 0 Then
                                    IvaIncluido = j + 1
                                End If
                            Next
                            PorcentajeIva(IvaIncluido) = DrDOC.IVA3
                            Bases(IvaIncluido) = Bases(IvaIncluido) + DrDOC.Base3
                            Cuotas(IvaIncluido) = Cuotas(IvaIncluido) + DrDOC.Importe_IVA3
                        End If
                        If DrDOC.Base4 <> 0 Then
                            IvaIncluido = 0
                            For j = 0 To 99
                                If PorcentajeIva(j) = DrDOC.IVA4 Then
                                    IvaIncluido = j
                                    Exit For
                                End If
                                If Bases(j) <> 0 Then
                                    IvaIncluido = j + 1
                                End If
                            Next
                            PorcentajeIva(IvaIncluido) = DrDOC.IVA4
                            Bases(IvaIncluido) = Bases(IvaIncluido) + DrDOC.Base4
                            Cuotas(IvaIncluido) = Cuotas(IvaIncluido) + DrDOC.Importe_IVA4
                        End If
                        If DrDOC.Base5 <> 0 Then
                            IvaIncluido = 0
                            For j = 0 To 99
                                If PorcentajeIva(j) = DrDOC.IVA5 Then
                                    IvaIncluido = j
                                    Exit For
                                End If
                                If Bases(j) <> 0 Then
                                    IvaIncluido = j + 1
                                End If
                            Next
                            PorcentajeIva(IvaIncluido) = DrDOC.IVA5
                            Bases(IvaIncluido) = Bases(IvaIncluido) + DrDOC.Base5
                            Cuotas(IvaIncluido) = Cuotas(IvaIncluido) + DrDOC.Importe_IVA5
                        End If

                        ' Serie keeps the first document number seen in the group and UltimoNumero
                        ' the latest, and they are joined as "first-last" once the group ends.
                        If Serie = "" Then Serie = DrDOC.Numero_Documento
                        UltimoNumero = DrDOC.Numero_Documento
                        ' Kept so the DtGeneral row carries the terminal of the group's documents.
                        nTerminal = DrDOC.Terminal

                    Next
                    Serie = Serie & "-" & UltimoNumero

                    ' One DtGeneral row per slot with a nonzero base; a slot whose bases net to
                    ' zero is skipped even if it holds VAT.
                    For j = 0 To 99
                        If Bases(j) <> 0 Then
                            Acumuladores = Acumuladores + 1
                            DtGeneral.AddGeneralRow(Acumuladores, aFechas(IdFecha), Bases(j), PorcentajeIva(j), Cuotas(j), nTerminal, 0, 0, 0, 0, 0, 0, Operacion(IdentificadorOP), 0, Convert.ToInt32(aTerminales(IdTer)), 0, 0, Serie, "", "", "", "", "", "", "", "", "")
                        End If
                    Next

                    ' Clearing every slot is required, because the slot search relies on empty
                    ' slots having zero base and rate, and leftover sums would leak into the next
                    ' group.
                    For i = 0 To 99
                        PorcentajeIva(i) = Nothing
                        Bases(i) = Nothing
                        Cuotas(i) = Nothing
                    Next
                    TotalDocumento = Nothing

                Next
            Next
        Next
        AppConfiguration.absc()


        '----------------------------------
        '                PARTE 1
        '----------------------------------

        Dim DtFP As New DsInformes.FpDataTable
        ' DtFP row numbers restart at 1, independent of DtGeneral.
        Acumuladores = 0

        Dim vFormasPago() As Decimal
        Dim vDescripciones() As String
        Dim vImportes() As Decimal
        Dim vCobros() As Decimal

        ' Indexed directly by payment form code, so codes must lie in 0 to 99; slot 0 holds the
        ' unpaid remainder and is skipped by the loop that starts at 1.
        ReDim vFormasPago(99)
        ReDim vDescripciones(99)
        ReDim vImportes(99)
        ReDim vCobros(99)

        Dim IdentificadorOP1 As Integer

        Dim Linea As DsInformesPuente.DtFormasPagoNuevoRow
        Dim TotalImporteFP As Decimal
        Dim TotalDoc As Decimal
        Dim ImportePropina As Decimal
        Dim NPropinas As Decimal

        For IdentificadorOP1 = 1 To 2
            For IdTer = 0 To TTerminal
                For IdFecha = 0 To TFecha
                    ' Sums the amount and the number of payment lines per form for the group; a
                    ' line with form code 0 lands in the same slot as the pending remainder.
                    For Each Linea In DtFormasPagoNuevo.Select("Terminal = " & aTerminales(IdTer) & " AND Fecha = " & zSQL.FechaMem(aFechas(IdFecha)) & " AND Tipo = " & Operacion(IdentificadorOP1))
                        vFormasPago(Linea.Forma_Pago) = Linea.Forma_Pago
                        vImportes(Linea.Forma_Pago) += Linea.Importe_Pago
                        vCobros(Linea.Forma_Pago) += 1
                        TotalImporteFP += Linea.Importe_Pago
                    Next
                    ' Document totals including tips are compared against payments, while tips are
                    ' also summed and counted separately.
                    For Each DrDOC In DtDocumentos.Select("Terminal = " & aTerminales(IdTer) & " AND Fecha = " & zSQL.FechaMem(aFechas(IdFecha)) & " AND Tipo = " & Operacion(IdentificadorOP1))
                        TotalDoc += DrDOC.Total_Con_Propina
                        If DrDOC.Propina <> 0 Then
                            ImportePropina += DrDOC.Propina
                            NPropinas += 1
                        End If
                    Next

                    ' Any gap between documents and payments becomes one pending collection. If
                    ' documents total 100 and payments 80, then 20 is added to slot 0 with one
                    ' collection; an overpayment gives a negative amount.
                    If TotalImporteFP <> TotalDoc Then
                        TotalImporteFP = TotalDoc - TotalImporteFP
                        vImportes(0) += TotalImporteFP
                        vCobros(0) += 1
                    End If
                    TotalImporteFP = 0
                    TotalDoc = 0
                    For i = 1 To 99

                        ' Only forms that had at least one line in the group have their code set,
                        ' so unused slots stay at zero and are skipped.
                        If vFormasPago(i) > 0 Then
                            Acumuladores += 1
                            vDescripciones(i) = PaymentFormNames.FindPaymentMethod(vFormasPago(i))
                            DtFP.AddFpRow(Acumuladores, aFechas(IdFecha), vCobros(i), vImportes(i), vFormasPago(i), Operacion(IdentificadorOP1), 0, Convert.ToInt32(aTerminales(IdTer)), vDescripciones(i), " ", " ", aTerminales(IdTer))
                        End If
                    Next
                    ' The pending remainder is reported under form code 999.
                    If vImportes(0) <> 0 Then
                        Acumuladores += 1
                        vDescripciones(0) = "Pendiente de Cobro"
                        DtFP.AddFpRow(Acumuladores, aFechas(IdFecha), vCobros(0), vImportes(0), 999, Operacion(IdentificadorOP1), 0, Convert.ToInt32(aTerminales(IdTer)), vDescripciones(0), " ", " ", aTerminales(IdTer))
                    End If
                    ' Tips are shown as a negative amount under code 999; two tips of 2 and 3 give
                    ' a row with count 2 and amount -5.
                    If ImportePropina <> 0 Then
                        ImportePropina = ImportePropina * -1
                        Acumuladores += 1
                        vDescripciones(0) = "Propinas"
                        DtFP.AddFpRow(Acumuladores, aFechas(IdFecha), NPropinas, ImportePropina, 999, Operacion(IdentificadorOP1), 0, Convert.ToInt32(aTerminales(IdTer)), vDescripciones(0), " ", " ", aTerminales(IdTer))
                    End If
                    ImportePropina = 0
                    NPropinas = 0
                    ' Reset per group so payment sums, counts and descriptions do not carry into
                    ' the next terminal or date.
                    For i = 0 To 99
                        vFormasPago(i) = Nothing
                        vDescripciones(i) = ""
                        vImportes(i) = Nothing
                        vCobros(i) = Nothing
                    Next
                Next
            Next
        Next

        ' The title and both tables are bound only after both passes have filled DtGeneral and
        ' DtFP.
        AsignarParametro("xTitulo", TituloListado, True)
        Call EnlazarListado(DtGeneral)
        Call EnlazarSublistado("ResumenFP", DtFP)


    End Sub


End Class


End Class
