' Produces a tax breakdown of sales documents per terminal, day and document series. Headers from
' the terminals of the selected local range and date range are loaded once. Distinct terminals,
' with their local, and distinct dates are collected, and every terminal-date pair is scanned in
' series order. Within a series, each document's up to five base/rate/tax triples are added into
' buckets keyed by rate. When the series changes or the pair ends, one row per used bucket is
' written with the document number range and count.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports

    Public Class TaxSummaryReport
        Inherits ParameterListing
        Protected Overrides Sub GenerarDatos()
            ' Tabla de trabajo
            Dim regDocC As DsDocumentos.Documentos_CabeceraRow
            Dim tDocC As New DsDocumentos.Documentos_CabeceraDataTable
            Dim t As New DsInformes.GeneralDataTable
            Dim sKeyTer, Turno As String

            ' Searchs
            sKeyTer = ""
            Turno = ""
            ' Builds the terminal condition for the local range; an empty result "()" is replaced
            ' by a condition on terminal 0 so the filter keeps an expression.
            Turno = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("LocalInicial"), Me.ParametroDec("LocalFinal"), "")
            If Turno.Trim = "()" Then
                Turno = " (Terminal = 0) "
            End If

            ' Type 3 documents are excluded; the rest are loaded once, ordered by terminal, date
            ' and number.
            sKeyTer = Turno & "AND Tipo <> 3 AND Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND Fecha <= " & Me.ParametroSQL("FechaFinal")
            Me.Ta.FillMasivo(tDocC, "*", "Documentos_Cabecera", sKeyTer, "Terminal,Fecha,Numero", False, True, "")

            '*******
            Dim kTerm As Integer = -1
            Dim Tac1 As Decimal = 0
            Dim nTerm() As Decimal = Nothing, dTerm() As String = Nothing

            ' Codigos y nombre de terminales
            For Each regDocC In tDocC.Select("", "Terminal")
                If regDocC.Terminal <> Tac1 Then
                    Tac1 = regDocC.Terminal
                    kTerm += 1
                    If kTerm = 0 Then
                        ReDim nTerm(0), dTerm(0)
                    Else
                        ReDim Preserve nTerm(kTerm), dTerm(kTerm)
                    End If
                    nTerm(kTerm) = Tac1
                    dTerm(kTerm) = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Tac1)
                End If
            Next
            '*******
            ' Codigos y nombre de locales
            Dim nFp() As Decimal = Nothing, dFp() As String = Nothing
            ' nFp and dFp run parallel to nTerm, holding each terminal's local code and name; they
            ' go on every output row for that terminal.
            ReDim nFp(kTerm), dFp(kTerm)
            For Ip As Integer = 0 To kTerm
                nFp(Ip) = TerminalMaintenanceValidator.ObtenerCodigoLocal(nTerm(Ip))
                dFp(Ip) = LocalNameResolver.ObtenerDescripcionLocal(nFp(Ip))
            Next
            '    *******
            Dim kFech As Integer = -1
            ' The sentinel date is earlier than any document date, so the first date always opens
            ' an entry; the result is the distinct dates in order.
            Dim FecTmp As Date = "01/01/1500"
            Dim nFech() As Date = Nothing
            For Each regDocC In tDocC.Select("", "Fecha")
                If regDocC.Fecha <> FecTmp Then
                    FecTmp = regDocC.Fecha
                    kFech += 1
                    If kFech = 0 Then
                        ReDim nFech(0)
                    Else
                        ReDim Preserve nFech(kFech)
                    End If
                    nFech(kFech) = FecTmp
                End If
            Next
            '        *******
            Dim nDeSe As String, nHaSe As String, nciSe As Integer
            Dim Tac2 As String, Tac3 As String
            ' Rate buckets: cBa holds the rate, cB the summed base, cFp the summed tax amount, and
            ' cg marks a slot with data. There are 100 slots, so one series in one terminal-day
            ' holds at most 100 distinct rates.
            Dim cB(99) As Decimal, cBa(99) As Decimal, cFp(99) As Decimal
            Dim cg(99) As Boolean
            Dim nGrb As Integer
            Dim tNetF As Decimal
            Dim nciReg As Integer
            Dim sKey, Serie As String

            ' Every terminal is crossed with every date seen in the range; pairs with no documents
            ' select nothing and write no rows.
            For Tck As Integer = 0 To kTerm

                For it2 As Integer = 0 To kFech  ' Fechas

                    nDeSe = ""
                    nciSe = 0
                    nHaSe = ""
                    Serie = ""

                    sKey = "Fecha = " & zSQL.FechaMem(nFech(it2)) & " AND Terminal = " & nTerm(Tck)
                    ' Sorted by series so each series is contiguous and a change of Serie marks
                    ' the end of a group.
                    For Each regDocC In tDocC.Select(sKey, "Serie")

                        tNetF += regDocC.Total_Documento ' acumulado
                        ' The flush runs before the current document is added, so the rows hold
                        ' only the previous series; Serie and Tac3 still hold that series and its
                        ' last document number here.
                        If Serie <> "" And Serie <> regDocC.Serie Then
                            nDeSe = nDeSe & "-" & Tac3
                            nciReg = nciSe
                            For ix As Integer = 0 To 99
                                If cg(ix) Then
                                    nGrb += 1
                                    Tac2 = nHaSe & "-" & Tac3
                                    ' The document count goes only on the first row of the group
                                    ' and is then zeroed, so summing that column counts each
                                    ' document once. nGrb numbers rows across the whole report.
                                    t.AddGeneralRow(nGrb, nFech(it2), cB(ix), cBa(ix), cFp(ix), nFp(Tck), 0, 0, 0, 0, 0, 0, nciReg, 0, 0, 0, 0, nDeSe, nHaSe, Tac3, Serie, dFp(Tck), Tac2, "", "", "", "")
                                    nciReg = 0
                                End If
                            Next
                            For i As Integer = 0 To 99
                                cB(i) = 0 : cBa(i) = 0 : cFp(i) = 0 : cg(i) = False
                            Next
                            nDeSe = ""
                            nciSe = 0
                            nHaSe = ""
                        End If

                        ' Picks the slot for this rate: the first slot whose rate matches,
                        ' otherwise the slot after the last one with a nonzero base. Example: with
                        ' 21% at 100 and 10% at 50 filled, a 4% line matches neither, and both
                        ' have bases, so ActivIva becomes 2; the empty slots after that have rate
                        ' 0 and no base, so it stays 2.
                        If regDocC.Base1 <> 0 Then
                            Dim ActivIva As Integer = 0
                            For ix As Integer = 0 To 99
                                If cBa(ix) = regDocC.IVA1 Then
                                    ActivIva = ix
                                    Exit For
                                End If
                                If cB(ix) <> 0 Then
                                    ActivIva = ix + 1
                                End If
                            Next
                            cBa(ActivIva) = regDocC.IVA1
                            cB(ActivIva) += regDocC.Base1
                            cFp(ActivIva) += regDocC.Importe_IVA1
                            cg(ActivIva) = True
                        End If
                        ' Same slot search for the second to fifth base/rate pairs; a base of zero
                        ' is skipped.
                        If regDocC.Base2 <> 0 Then
                            Dim ActivIva As Integer = 0
                            For ix As Integer = 0 To 99
                                If cBa(ix) = regDocC.IVA2 Then
                                    ActivIva = ix
                                    Exit For
                                End If
                                If cB(ix) <> 0 Then
                                    ActivIva = ix + 1
                                End If
                            Next
                            cBa(ActivIva) = regDocC.IVA2
                            cB(ActivIva) += regDocC.Base2
                            cFp(ActivIva) += regDocC.Importe_IVA2
                            cg(ActivIva) = True
                        End If
                        If regDocC.Base3 <> 0 Then
                            Dim ActivIva As Integer = 0
                            For ix As Integer = 0 To 99
                                If cBa(ix) = regDocC.IVA3 Then
                                    ActivIva = ix
                                    Exit For
                                End If
                                If cB(ix) <> 0 Then
                                    ActivIva = ix + 1
                                End If
                            Next
                            cBa(ActivIva) = regDocC.IVA3
                            cB(ActivIva) += regDocC.Base3
                            cFp(ActivIva) += regDocC.Importe_IVA3
                            cg(ActivIva) = True
                        End If
                        If regDocC.Base4 <> 0 Then
                            Dim ActivIva As Integer = 0
                            For ix As Integer = 0 To 99
                                If cBa(ix) = regDocC.IVA4 Then
                                    ActivIva = ix
                                    Exit For
                                End If
                                If cB(ix) <> 0 Then
                                    ActivIva = ix + 1
                                End If
                            Next
                            cBa(ActivIva) = regDocC.IVA4
                            cB(ActivIva) += regDocC.Base4
                            cFp(ActivIva) += regDocC.Importe_IVA4
                            cg(ActivIva) = True
                        End If
                        If regDocC.Base5 <> 0 Then
                            Dim ActivIva As Integer = 0
                            For ix As Integer = 0 To 99
                                If cBa(ix) = regDocC.IVA5 Then
                                    ActivIva = ix
                                    Exit For
                                End If
                                If cB(ix) <> 0 Then
                                    ActivIva = ix + 1
                                End If
                            Next
                            cBa(ActivIva) = regDocC.IVA5
                            cB(ActivIva) += regDocC.Base5
                            cFp(ActivIva) += regDocC.Importe_IVA5
                            cg(ActivIva) = True
                        End If

                        ' nDeSe and nHaSe keep the group's first document number and Tac3 the
                        ' latest, so both ranges end as first-last; nciSe counts the documents.
                        If nDeSe = "" Then nDeSe = regDocC.Numero_Documento
                        If nHaSe = "" Then nHaSe = regDocC.Numero_Documento
                        nciSe += 1
                        Tac3 = regDocC.Numero_Documento
                        Serie = regDocC.Serie
                    Next

                    ' Registro
                    nDeSe = nDeSe & "-" & Tac3
                    nciReg = nciSe

                    ' Desglose.
                    For i As Integer = 0 To 99
                        If cg(i) Then
                            nGrb += 1
                            Tac2 = nHaSe & "-" & Tac3
                            t.AddGeneralRow(nGrb, nFech(it2), cB(i), cBa(i), cFp(i), nFp(Tck), 0, 0, 0, 0, 0, 0, nciReg, 0, 0, 0, 0, nDeSe, nHaSe, Tac3, Serie, dFp(Tck), Tac2, "", "", "", "")
                            nciReg = 0
                        End If
                    Next
                    ' Buckets are cleared so the next terminal-date pair starts empty.
                    For i As Integer = 0 To 99
                        cB(i) = 0 : cBa(i) = 0 : cFp(i) = 0 : cg(i) = False
                    Next

                Next

            Next

            Dim sDes As String

            ' The parameters named for terminals receive the local range descriptions in this
            ' report.
            sDes = LocalNameResolver.ObtenerDescripcionLocal(Me.ParametroDec("LocalInicial"))
            Me.AsignarParametro("DescTermIni", sDes, True)
            sDes = LocalNameResolver.ObtenerDescripcionLocal(Me.ParametroDec("LocalFinal"))
            Me.AsignarParametro("DescTermFin", sDes, True)

            Me.AsignarParametro("xTitulo", Me.TituloListado, True)

            Me.EnlazarListado(t)
        End Sub

    End Class
End Class
