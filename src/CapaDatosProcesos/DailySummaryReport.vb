' Produces a daily sales summary, broken down by document type, tax rate and payment method, for a
' chosen date range and set of terminals. GenerarDatos first builds a WHERE filter from the report
' parameters: a terminal range, a terminal list or a terminal group, plus optionally a shift. It
' then makes three passes over the sales documents and fills the three class-level tables
' DtResumen, DtResumenIva and DtResumenFp. It also computes the tip total for the period. At the
' end it binds those tables to the main listing and its two sub-listings.
Imports CapaUtil

Partial Public Class SalesReports3
    ''' <summary> SPOO_VentasTGresumen </summary>
    Partial Public Class DailySummaryReport
        Inherits ParameterListing
        ''' <summary>
        ''' Main listing rows, one per document type, holding the summed document total and the
        ''' ticket count of that type; Desc is the terminal description taken from the last
        ''' aggregated row of the type.
        ''' </summary>
        Private DtResumen As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Tax sub-listing rows, one per distinct tax rate within each document type, carrying the
        ''' rate, the summed base and the summed tax amount.
        ''' </summary>
        Private DtResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Payment sub-listing rows, one per payment code found, plus an optional row for amounts
        ''' left unmatched by payments.
        ''' </summary>
        Private DtResumenFp As New DsInformes.FpDataTable
        ''' <summary>
        ''' Set on each run from the two tip options in AppConfiguration and passed to the report as
        ''' the ConPropinas parameter.
        ''' </summary>
        Private _LHayPropina As Boolean
        ''' <summary>
        ''' Tip total for the period, filled from a SUM over the same filter as the payment section;
        ''' it is set to 0 when tips are disabled.
        ''' </summary>
        Private _Propina As Decimal

        ''' <summary>
        ''' Runs three queries in sequence: aggregated headers for the type and tax breakdown, a
        ''' per-document total list for payments, and a tip sum. Each pass appends to the
        ''' class-level tables, which are bound to the listings only at the end.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim DtResumenDiario As New DsInformesDos.DtResumenDiarioDataTable
            Dim DtDocFP As New DsInformesDos.DtDocFPDataTable
            Dim ResumenDiario As DsInformesDos.DtResumenDiarioRow
            Dim Desc As String = ""
            Dim StWhere As String = ""
            Dim TotalFP As Decimal
            ' The four arrays below are indexed by payment code, so codes must fall within 0..99.
            ' Slot 0 is reserved for the unpaid or overpaid difference between a document's total
            ' and its payment lines.
            Dim VecFP(99) As Decimal
            Dim VecDescFP(99) As String
            Dim CuantosFp(99) As Decimal
            Dim CuantosFisicas(99) As Decimal
            Dim DtFormasPagoNuevo As New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim ProxDoc As DsInformesPuente.DtFormasPagoNuevoRow
            Dim StCampos As String
            Dim StTabla As String
            Dim Documento As DsInformesDos.DtDocFPRow


            '----------------------------------------------------------
            ' Para los informes nuevos el Ejemplo Tipico:
            '  Desglose por Terminales de totales diarios. y que cuadre
            '----------------------------------------------------------
            '==============================================================================================================
            '   Leemos la tabla de Facturas
            '==============================================================================================================
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' ParametroSQL returns values already formatted for SQL, hence the quoted 'T'. A
                ' shift of 'T' means every shift; any other shift, say 2, adds "(Turno = 2 OR
                ' Turno = 0)", so documents with shift 0 are always included. Type 3 documents are
                ' excluded in every variant.
                If ParametroSQL("Turno") = "'T'" Then
                    StWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") &
                        " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") &
                        " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            ' For the list option, the terminal range is turned into a filter expression by
            ' FiltroLocalesTerminales. An empty "()" result is replaced by "Terminal = 0" so the
            ' WHERE clause stays well formed. If OpcionListar is none of T, L or G, StWhere stays
            ' empty.
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim Lista As String
                Lista = ""
                Lista = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Lista.Trim = "()" Then
                    Lista = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If

            End If
            ' Same pattern as the list option, with the filter taken from the terminal groups
            ' covering the range.
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim Lista As String
                Lista = ""
                Lista = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Lista.Trim = "()" Then
                    Lista = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            'CAMPOS
            StCampos = ""
            StTabla = ""

            ' Per group: first and last document number, document count, summed total, and sums of
            ' the five base and tax-amount pairs. The five rate columns themselves are grouped,
            ' not summed.
            StCampos = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, MIN(Documentos_Cabecera.Numero_Documento) AS NumInicial, " &
                "MAX(Documentos_Cabecera.Numero_Documento) AS NumFinal, COUNT(*) AS NumTic, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, " &
                "Terminales.Descripcion, Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4," &
                "Documentos_Cabecera.IVA5, SUM(Documentos_Cabecera.Base1) AS Base1, SUM(Documentos_Cabecera.Base2) AS Base2, SUM(Documentos_Cabecera.Base3) AS Base3," &
                "SUM(Documentos_Cabecera.Base4) AS Base4, SUM(Documentos_Cabecera.Base5) AS Base5, SUM(Documentos_Cabecera.Importe_IVA1) AS Importe_IVA1," &
                "SUM(Documentos_Cabecera.Importe_IVA2) AS Importe_IVA2, SUM(Documentos_Cabecera.Importe_IVA3) AS Importe_IVA3," &
                "SUM(Documentos_Cabecera.Importe_IVA4) AS Importe_IVA4, SUM(Documentos_Cabecera.Importe_IVA5) AS Importe_IVA5"
            'TABLA
            StTabla = "Documentos_Cabecera LEFT OUTER JOIN Terminales ON Documentos_Cabecera.Terminal = Terminales.Codigo"
            ' Otros Ivas
            'OTROS IVAS
            Dim _StOtrosIvasAgrupado As String
            ' Grouping by terminal, type, description and all five rate columns yields a separate
            ' row for every distinct combination of rates used on a terminal. The loop below
            ' merges these rows back per rate.
            _StOtrosIvasAgrupado = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Tipo, Terminales.Descripcion, Documentos_Cabecera.IVA5," &
                "Documentos_Cabecera.IVA1, Documentos_Cabecera.IVA2, Documentos_Cabecera.IVA3, Documentos_Cabecera.IVA4"
            ' Ordering by Tipo first is required: the loop detects the end of a type by comparing
            ' each row's type with the previous one. That only works if all rows of a type are
            ' contiguous.
            Ta.FillMasivo(DtResumenDiario, StCampos, StTabla, StWhere, "Tipo,Terminal,NumInicial", False, True, _StOtrosIvasAgrupado)
            Dim IvasEncontrados As Integer
            Dim IvasParaDesglosar As Integer
            Dim TotalDocumento As Decimal
            Dim NumeroDocumentos As Decimal
            Dim vBaseImponible(99) As Decimal
            Dim vSumaIvas(99) As Decimal
            Dim vSumaCuotas(99) As Decimal
            Dim TipoDocumento As Integer
            Dim IndiceIva As Integer

            ' IvasEncontrados numbers the DtResumen rows, and IvasParaDesglosar numbers the
            ' DtResumenIva rows. Neither is reset between types, so row numbers run continuously
            ' across the whole report.
            IvasEncontrados = 0
            IvasParaDesglosar = 0
            TotalDocumento = 0
            NumeroDocumentos = 0
            IndiceIva = 0
            ' A TipoDocumento of 0 marks "no row seen yet", so this control break assumes real
            ' document types are greater than 0.
            TipoDocumento = 0
            Dim I As Integer
            ' This is a control-break loop. When the type changes, the totals and rate slots
            ' gathered for the previous type are written out and cleared before the current row is
            ' accumulated.
            For Each ResumenDiario In DtResumenDiario
                If TipoDocumento > 0 Then
                    If ResumenDiario.Tipo <> TipoDocumento Then
                        IvasEncontrados = IvasEncontrados + 1
                        ' Desc still holds the description of the last row of the previous type,
                        ' because it is overwritten only after this flush.
                        DtResumen.AddGeneralRow(IvasEncontrados, zSQL.FechaMinima, TotalDocumento, NumeroDocumentos, 0, 0, 0, 0, 0, 0, 0, 0,
                                              TipoDocumento, 0, 0, 0, 0, "", "", Desc,
                                              "", "", "", "", "",
                                              "", "")
                        TotalDocumento = 0
                        NumeroDocumentos = 0
                        ' Each slot with a nonzero base becomes one tax row tagged with the type
                        ' just finished; unused slots are skipped.
                        For I = 0 To 99
                            If vBaseImponible(I) <> 0 Then
                                IvasParaDesglosar = IvasParaDesglosar + 1
                                DtResumenIva.AddIvaRow(IvasParaDesglosar, zSQL.FechaMinima, vSumaIvas(I), vBaseImponible(I), vSumaCuotas(I),
                                                           TipoDocumento, 0, 0, NombreImpuesto, "", "",
                                                           0)
                            End If
                        Next
                        ' Clearing the slots here stops the rates of one type leaking into the
                        ' next; the slot search below relies on empty slots being zero.
                        For I = 0 To 99
                            vBaseImponible(I) = 0
                            vSumaIvas(I) = 0
                            vSumaCuotas(I) = 0
                        Next
                    End If
                End If

                TotalDocumento = TotalDocumento + ResumenDiario.Total_Documento
                NumeroDocumentos = NumeroDocumentos + ResumenDiario.NumTic
                TipoDocumento = ResumenDiario.Tipo
                If ResumenDiario.IsDescripcionNull() = False Then
                    Desc = ResumenDiario.Descripcion
                Else
                    Desc = ""
                End If
                ' The slot search returns either the slot already holding this rate, or one past
                ' the last slot with a nonzero base. For example, with slot 0 at rate 21 and slot
                ' 1 at rate 10 (both with bases), a rate of 4 matches nothing, IndiceIva ends at
                ' 2, and slot 2 is opened. A rate of 0 matches the first empty slot, which leads
                ' to the same result.
                If ResumenDiario.Base1 <> 0 Then
                    IndiceIva = 0
                    Dim K As Integer
                    For K = 0 To 99
                        If vSumaIvas(K) = ResumenDiario.IVA1 Then
                            IndiceIva = K
                            Exit For
                        Else
                            If vBaseImponible(K) <> 0 Then
                                IndiceIva = K + 1
                            End If
                        End If
                    Next
                    vSumaIvas(IndiceIva) = ResumenDiario.IVA1
                    vBaseImponible(IndiceIva) += ResumenDiario.Base1
                    vSumaCuotas(IndiceIva) += ResumenDiario.Importe_IVA1
                End If
                ' Same slot search and accumulation for the second rate and base pair.
                If ResumenDiario.Base2 <> 0 Then
                    IndiceIva = 0
                    Dim K As Integer
                    For K = 0 To 99
                        If vSumaIvas(K) = ResumenDiario.IVA2 Then
                            IndiceIva = K
                            Exit For
                        Else
                            If vBaseImponible(K) <> 0 Then
                                IndiceIva = K + 1
                            End If
                        End If
                    Next
                    vSumaIvas(IndiceIva) = ResumenDiario.IVA2
                    vBaseImponible(IndiceIva) += ResumenDiario.Base2
                    vSumaCuotas(IndiceIva) += ResumenDiario.Importe_IVA2
                End If
                ' Same slot search and accumulation for the third pair.
                If ResumenDiario.Base3 <> 0 Then
                    IndiceIva = 0
                    Dim K As Integer
                    For K = 0 To 99
                        If vSumaIvas(K) = ResumenDiario.IVA3 Then
                            IndiceIva = K
                            Exit For
                        Else
                            If vBaseImponible(K) <> 0 Then
                                IndiceIva = K + 1
                            End If
                        End If
                    Next
                    vSumaIvas(IndiceIva) = ResumenDiario.IVA3
                    vBaseImponible(IndiceIva) += ResumenDiario.Base3
                    vSumaCuotas(IndiceIva) += ResumenDiario.Importe_IVA3
                End If
                ' Same slot search and accumulation for the fourth pair.
                If ResumenDiario.Base4 <> 0 Then
                    IndiceIva = 0
                    Dim K As Integer
                    For K = 0 To 99
                        If vSumaIvas(K) = ResumenDiario.IVA4 Then
                            IndiceIva = K
                            Exit For
                        Else
                            If vBaseImponible(K) <> 0 Then
                                IndiceIva = K + 1
                            End If
                        End If
                    Next
                    vSumaIvas(IndiceIva) = ResumenDiario.IVA4
                    vBaseImponible(IndiceIva) += ResumenDiario.Base4
                    vSumaCuotas(IndiceIva) += ResumenDiario.Importe_IVA4
                End If
                ' Same slot search and accumulation for the fifth pair.
                If ResumenDiario.Base5 <> 0 Then
                    IndiceIva = 0
                    Dim K As Integer
                    For K = 0 To 99
                        If vSumaIvas(K) = ResumenDiario.IVA5 Then
                            IndiceIva = K
                            Exit For
                        Else
                            If vBaseImponible(K) <> 0 Then
                                IndiceIva = K + 1
                            End If
                        End If
                    Next
                    vSumaIvas(IndiceIva) = ResumenDiario.IVA5
                    vBaseImponible(IndiceIva) += ResumenDiario.Base5
                    vSumaCuotas(IndiceIva) += ResumenDiario.Importe_IVA5
                End If
            Next
            ' Writes out the final type, which no type change triggered inside the loop. When the
            ' query returned no rows, TipoDocumento is still 0 and nothing is added.
            If TipoDocumento > 0 Then
                IvasEncontrados = IvasEncontrados + 1
                DtResumen.AddGeneralRow(IvasEncontrados, zSQL.FechaMinima, TotalDocumento, NumeroDocumentos, 0, 0, 0, 0, 0, 0, 0, 0,
                                      TipoDocumento, 0, 0, 0, 0, "", "", Desc,
                                      "", "", "", "", "",
                                      "", "")
                TotalDocumento = 0
                NumeroDocumentos = 0
                For I = 0 To 99
                    If vBaseImponible(I) <> 0 Then
                        IvasParaDesglosar = IvasParaDesglosar + 1
                        DtResumenIva.AddIvaRow(IvasParaDesglosar, zSQL.FechaMinima, vSumaIvas(I), vBaseImponible(I), vSumaCuotas(I),
                                                   TipoDocumento, 0, 0, NombreImpuesto, "", "",
                                                   0)
                    End If
                Next
                For I = 0 To 99
                    vBaseImponible(I) = 0
                    vSumaIvas(I) = 0
                    vSumaCuotas(I) = 0
                Next
            End If
            '++++++++++++++++++++++++++++++++++
            ' FORMAS DE DE PAGO POR EXCEPCIONES
            '++++++++++++++++++++++++++++++++++
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    StWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") &
                        " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") &
                        " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim Lista As String
                Lista = ""
                Lista = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Lista.Trim = "()" Then
                    Lista = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If

            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim Lista As String
                Lista = ""
                Lista = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Lista.Trim = "()" Then
                    Lista = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    StWhere = Lista & "AND Tipo <> 3 AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND (Turno = " & ParametroSQL("Turno") & " OR Turno = 0)"
                End If
            End If
            ' Total_Con_Propina is read as Total_Documento, so payment lines are compared against
            ' each document's total including its tip.
            StCampos = "Serie, Numero, Terminal, Total_Con_Propina as Total_Documento"
            StTabla = "dbo.Documentos_Cabecera"
            Ta.FillMasivo(DtDocFP, StCampos, StTabla, StWhere, "", False, True, "")
            Dim IndiceFP As Integer
            Dim ImporteTotalFp As Decimal

            ' All payment lines for the filter are fetched once and then matched to each document
            ' in memory by series and number.
            DtFormasPagoNuevo = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(StWhere)
            TotalFP = 0
            For Each Documento In DtDocFP.Select()
                ImporteTotalFp = 0
                ' Serie is quoted through zSQL.Cadena, while Numero is inserted as a bare number
                ' in the filter expression.
                For Each ProxDoc In DtFormasPagoNuevo.Select("Serie = " & zSQL.Cadena(Documento.Serie) & " AND Numero = " & Documento.Numero)
                    ' CuantosFp stores the code itself rather than a count. It therefore serves
                    ' both as a "code used" flag (>0) and as the code passed on to the payment
                    ' row. CuantosFisicas holds the number of payment lines per code.
                    CuantosFp(ProxDoc.Forma_Pago) = ProxDoc.Forma_Pago
                    VecFP(ProxDoc.Forma_Pago) = VecFP(ProxDoc.Forma_Pago) + ProxDoc.Importe_Pago
                    CuantosFisicas(ProxDoc.Forma_Pago) += 1
                    ImporteTotalFp += ProxDoc.Importe_Pago
                Next
                ' Any gap between a document's total and its paid lines goes to slot 0 and counts
                ' as one entry. A document of 50 paid 30 adds 20; one paid 60 adds -10, so over-
                ' and underpayments can offset each other.
                If ImporteTotalFp <> Documento.Total_Documento Then
                    ImporteTotalFp = Documento.Total_Documento - ImporteTotalFp
                    VecFP(0) = VecFP(0) + ImporteTotalFp
                    CuantosFisicas(0) += 1
                End If
            Next
            ' Walks codes 1..99 in ascending order, so payment rows appear sorted by code; slot 0
            ' is handled separately below.
            IndiceFP = 1
            Do While IndiceFP <= 99
                If CuantosFp(IndiceFP) > 0 Then
                    TotalFP += 1
                    ' The description is looked up from the stored code, which equals IndiceFP for
                    ' any used slot.
                    VecDescFP(IndiceFP) = PaymentFormNames.FindPaymentMethod(CuantosFp(IndiceFP))
                    DtResumenFp.AddFpRow(TotalFP, zSQL.FechaMinima, CuantosFisicas(IndiceFP), VecFP(IndiceFP), CuantosFp(IndiceFP), 0, 0, 0, VecDescFP(IndiceFP), " ", " ", 0)
                End If
                IndiceFP = IndiceFP + 1
            Loop

            ' The pending row uses code 999 and a fixed label. It is omitted when the summed
            ' differences net to exactly zero, even if individual documents differed.
            If VecFP(0) <> 0 Then
                TotalFP += 1
                VecDescFP(0) = "Pendiente de Cobro"
                DtResumenFp.AddFpRow(TotalFP, zSQL.FechaMinima, CuantosFisicas(0), VecFP(0), 999, 0, 0, 0, VecDescFP(0), " ", " ", 0)
            End If
            For IndiceFP = 1 To 99
                CuantosFp(IndiceFP) = 0
                VecDescFP(IndiceFP) = ""
                VecFP(IndiceFP) = 0
                CuantosFisicas(IndiceFP) = 0
            Next
            '------------------------------------------------------------------------------------------------------------------------------------------------
            ' Damos la posibilidad de que en la entrada el usuario pueda dar numeraciones para resetear.(sobre todo para numerar agrupaciones)
            '------------------------------------------------------------------------------------------------------------------------------------------------
            If ParametroSQL("HayQueNumerarDos") = True Then
                Dim NumeroCalculado As Decimal
                NumeroCalculado = ShiftCalculator.ObtenerNumeracion(ShiftCalculator.NumberingKind.ResumenDiario, ParametroDec("TerminalInicial"), ParametroDate("FechaInicial"), ParametroDec("Turno"))
                If NumeroCalculado > 0 Then
                    AsignarParametro("Numeracion", NumeroCalculado, True)
                    AsignarParametro("DescNumeracion", Traducs.Traducs.Traduc(10797), False)
                End If
            End If



            ' Calculamos la propina que hay en el periodo, y el booleano de si hay que mostrar o no el apartado de propinas.


            Dim ZTA As New zTableAdapter
            Dim StQR As String
            Dim oRd As Object
            ' Tips count as present if either tip option is enabled in the configuration;
            ' otherwise the tip total is forced to 0 without querying.
            If AppConfiguration.PropinaEnTicket() OrElse AppConfiguration.PropinaEnCobro() Then
                _LHayPropina = True
            Else
                _LHayPropina = False
            End If
            If _LHayPropina Then

                ' Sums the Propina column over the same filter used for payments; vbCrLf only
                ' separates the two clauses of the statement.
                StQR = "SELECT SUM(Propina) FROM Documentos_Cabecera" & vbCrLf

                StQR &= "WHERE " & StWhere

                oRd = ZTA.EjecutarEscalar(StQR)

                ' SUM over no matching rows returns DBNull, in which case _Propina is left
                ' unassigned here.
                If oRd IsNot Nothing AndAlso Not TypeOf oRd Is DBNull Then

                    _Propina = CDec(oRd)

                End If
            Else
                _Propina = 0
            End If
            ' Both values are passed to the report as parameters, with the flag deciding whether
            ' the tip section is shown.
            AsignarParametro("Propina", _Propina, True)
            AsignarParametro("ConPropinas", _LHayPropina, True)
            '------------------------------------------------------------------------------------------------------
            EnlazarListado(DtResumen)
            EnlazarSublistado("xIvas", DtResumenIva)
            EnlazarSublistado("xResumenFP", DtResumenFp)
        End Sub


    End Class
End Class
