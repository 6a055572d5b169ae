''' <summary>
''' Builds a daily sales summary from document headers, with one line per date and per terminal,
''' store or terminal group depending on the OpcionListar parameter. GenerarDatos first builds a
''' filter from the report parameters. It then loads header totals grouped by terminal, date and
''' type, sorted by date and terminal, and walks them with a control break on date and grouping key.
''' Each closed group is written to GeneralDT, or added to an existing line for the same key and
''' date. Finally it passes the HayFM flag as a report parameter and binds GeneralDT as the
''' listing's data.
''' </summary>
Public Class SalesReports3
    Public Class DocumentSummaryReport : Inherits ParameterListing
        ''' <summary>
        ''' Output table for the listing. Each row holds one grouping key (NumericoInt5) on one date
        ''' (Fecha), and rows are looked up by that pair to merge later groups into them.
        ''' </summary>
        Private GeneralDT As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Becomes True once any grouped header has Tipo 2, and stays True for the rest of the run.
        ''' It is handed to the report as the HayFM parameter after all rows are built.
        ''' </summary>
        Private HayFM As Boolean

        '---------------------------------------------------------------------------------------
        ' Listado de Ventas por Ticket/Factura
        '---------------------------------------------------------------------------------------

        Protected Overrides Sub GenerarDatos()
            '---------------------------------------------------------------------------------------
            Dim DTxCabe As New DsInformes.DtDocCabe4DataTable
            Dim Tickets As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
            ' Stays empty if OpcionListar is none of 'T', 'L' or 'G', in which case the query runs
            ' with no condition.
            Dim Cwhere As String = ""
            Dim currentRow As DsInformes.DtDocCabe4Row
            ' ParametroSQL returns values already quoted as SQL literals, which is why they are
            ' compared with quotes and concatenated straight into the filter. Every branch
            ' excludes Tipo 4, and a Turno of 'T' means all shifts, so no Turno condition is
            ' added.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Cwhere = "Tipo <> 4 AND " & "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Cwhere = "Tipo <> 4 AND " & "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The store filter is derived from the terminal range and is concatenated between
                ' "AND" and "AND" with no added spaces. It must therefore carry its own leading
                ' and trailing blanks, as the replacement below does.
                Dim FiltroTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty "()" would produce invalid SQL, so it is replaced with a condition on
                ' terminal 0.
                If FiltroTerminales.Trim = "()" Then FiltroTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Cwhere = "Tipo <> 4 AND" & FiltroTerminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Cwhere = "Tipo <> 4 AND" & FiltroTerminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' The group mode follows the same pattern as the store mode, but the filter comes
                ' from the terminal group builder.
                Dim FiltroTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If FiltroTerminales.Trim = "()" Then FiltroTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Cwhere = "Tipo <> 4 AND" & FiltroTerminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Cwhere = "Tipo <> 4 AND" & FiltroTerminales & "AND " &
                        "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Turno = " & ParametroSQL("Turno")
                End If
            End If
            Dim Cselect As String = ""
            Dim CFrom As String = ""
            ' Each result row is one terminal's total and ticket count for one document type on
            ' one day. For example, three type 1 tickets of 10, 20 and 5 on the same terminal and
            ' day become a single row with Total_Documento 35 and NumTic 3.
            Cselect = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Tipo, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, COUNT(*) as NumTic"
            CFrom = "Documentos_Cabecera"
            Ta.FillMasivo(DTxCabe, Cselect, CFrom, Cwhere, "Fecha", False, True, "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Tipo")


            Dim Linea As Integer = 0
            Dim ImpVenta As Decimal = 0
            Dim NumVenta As Decimal = 0
            Dim ImpDevol As Decimal = 0
            Dim NumDevol As Decimal = 0
            Dim ImpTra As Decimal = 0
            Dim NumTra As Decimal = 0
            Dim ImpOtr As Decimal = 0
            Dim NumOtr As Decimal = 0
            Dim ImpComp As Decimal = 0
            ' Sentinel date meaning no group has been opened yet. Later tests check for a date
            ' after it before flushing anything.
            Dim FechaRup As DateTime = "01/01/1500"
            Dim TermRup As Decimal = 0
            Dim DesTermRup As String = ""
            ' Grouping key for the current row: the terminal itself, its store code or its group
            ' code, depending on OpcionListar.
            Dim DesTer As Decimal = 0
            Dim NumEuroven As Decimal = 0
            Dim ImpEuroven As Decimal = 0
            Dim NumEurodev As Decimal = 0
            ' Rows are ordered by date and then terminal, not by key. In store and group modes,
            ' terminals of one store can be interleaved with terminals of another on the same day.
            ' The same key and date can therefore close more than once, which is why each flush
            ' first searches GeneralDT.
            For Each currentRow In DTxCabe.Select("", "Fecha,Terminal")
                If ParametroSQL("OpcionListar") = "'T'" Then DesTer = currentRow.Terminal
                If ParametroSQL("OpcionListar") = "'L'" Then DesTer = TerminalMaintenanceValidator.ObtenerCodigoLocal(currentRow.Terminal)
                If ParametroSQL("OpcionListar") = "'G'" Then DesTer = TerminalMaintenanceValidator.ObtenerGrupoTerminal(currentRow.Terminal)
                ' A group closes when the date or the key changes. On the first row nothing is
                ' flushed, because FechaRup still holds the sentinel and TermRup is 0.
                If ((FechaRup > CDate("01/01/1500")) And (currentRow.Fecha <> FechaRup)) Or
                   ((TermRup > 0) And (TermRup <> DesTer)) Then
                    Dim ExisteReg As Boolean = False
                    ' Merges into an existing line for this key and date. For example, store 7 has
                    ' terminals 3 and 9 with terminal 5 of store 8 between them. Store 7's line is
                    ' written with sales 100 when terminal 5 arrives, and terminal 9's sales of 40
                    ' are later added to it, giving 140.
                    For Each rowz As DsInformes.GeneralRow In GeneralDT
                        If rowz.NumericoInt5 = CInt(TermRup) Then
                            If rowz.Fecha = FechaRup Then
                                ImpVenta += rowz.Numerico1
                                ImpDevol += rowz.Numerico2
                                ImpOtr += rowz.Numerico3
                                ImpTra += rowz.Numerico4
                                NumVenta += rowz.NumericoInt1
                                NumDevol += rowz.NumericoInt2
                                NumTra += rowz.NumericoInt3
                                NumOtr += rowz.NumericoInt4
                                ' The merged totals are folded again so the line keeps returns at
                                ' zero. Any returns already stored on the row were zeroed when it
                                ' was written.
                                If AppConfiguration.AddReturnsToSales() = True Then
                                    ImpVenta += ImpDevol
                                    ImpDevol = 0
                                    NumVenta += NumDevol
                                    NumDevol = 0
                                End If
                                rowz.Numerico1 = ImpVenta
                                rowz.Numerico2 = ImpDevol
                                rowz.Numerico3 = ImpOtr
                                rowz.Numerico4 = ImpTra
                                rowz.NumericoInt1 = NumVenta
                                rowz.NumericoInt2 = NumDevol
                                rowz.NumericoInt3 = NumTra
                                rowz.NumericoInt4 = NumOtr
                                ExisteReg = True
                            End If
                        End If
                    Next
                    ' Linea only advances when a new row is added, so line numbers stay
                    ' consecutive however many merges happen.
                    If ExisteReg = False Then
                        Linea = Linea + 1
                        ' The description is resolved from the closed group's key, using the
                        ' lookup that matches the listing option.
                        If ParametroSQL("OpcionListar") = "'T'" Then DesTermRup = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TermRup)
                        If ParametroSQL("OpcionListar") = "'L'" Then DesTermRup = LocalNameResolver.ObtenerDescripcionLocal(TermRup)
                        If ParametroSQL("OpcionListar") = "'G'" Then DesTermRup = GroupFilterBuilder.DescripcionGrupo(TermRup)
                        ' Returns are folded into sales both when a line is first created and
                        ' when merging. For example, sales of 500 over 10 tickets with returns of
                        ' 30 over 2 are written as 530 over 12, with returns 0.
                        If AppConfiguration.AddReturnsToSales() = True Then
                            ImpVenta += ImpDevol
                            ImpDevol = 0
                            NumVenta += NumDevol
                            NumDevol = 0
                        End If
                        GeneralDT.AddGeneralRow(Linea, FechaRup, ImpVenta, ImpDevol, ImpOtr, ImpTra, ImpComp,
                                         NumEuroven, ImpEuroven, NumEurodev, 0, 0,
                                         NumVenta, NumDevol, NumTra, NumOtr, TermRup, DesTermRup, "", "", "", "", "", "", "", "", "")
                    End If
                    ' Clears the accumulators so the row that triggered the break starts the next
                    ' group from zero.
                    ImpVenta = 0
                    ImpDevol = 0
                    ImpTra = 0
                    ImpOtr = 0
                    NumVenta = 0
                    NumDevol = 0
                    NumTra = 0
                    NumOtr = 0
                    ImpComp = 0
                    NumEuroven = 0
                    ImpEuroven = 0
                    NumEurodev = 0
                End If
                ' Document types are routed to buckets: 1 goes to sales, 5 to Tra, 3 to Otr, and 6
                ' or 2 to returns. Any other type is counted nowhere.
                If currentRow.Tipo = 1 Then
                    ImpVenta += currentRow.Total_Documento
                    NumVenta += currentRow.NumTic
                End If
                If currentRow.Tipo = 5 Then
                    ImpTra += currentRow.Total_Documento
                    NumTra += currentRow.NumTic
                End If
                If currentRow.Tipo = 3 Then
                    ImpOtr += currentRow.Total_Documento
                    NumOtr += currentRow.NumTic
                End If
                ' Types 6 and 2 both add to returns. Only type 2 also raises HayFM.
                If currentRow.Tipo = 6 OrElse currentRow.Tipo = 2 Then
                    If currentRow.Tipo = 2 Then HayFM = True
                    ImpDevol += currentRow.Total_Documento
                    NumDevol += currentRow.NumTic
                End If
                ' Remembers this row's date and key for the next break test. TermRup is computed
                ' the same way as DesTer, so the two compare like for like.
                FechaRup = currentRow.Fecha
                If ParametroSQL("OpcionListar") = "'T'" Then TermRup = currentRow.Terminal
                If ParametroSQL("OpcionListar") = "'L'" Then TermRup = TerminalMaintenanceValidator.ObtenerCodigoLocal(currentRow.Terminal)
                If ParametroSQL("OpcionListar") = "'G'" Then TermRup = TerminalMaintenanceValidator.ObtenerGrupoTerminal(currentRow.Terminal)
            Next
            ' Flushes the last open group with the same merge-or-add logic as the loop. If the
            ' query returned no rows, FechaRup still holds the sentinel and GeneralDT stays empty.
            If FechaRup > CDate("01/01/1500") Then
                Dim ExisteReg As Boolean = False
                For Each rowz As DsInformes.GeneralRow In GeneralDT
                    If rowz.NumericoInt5 = CInt(TermRup) Then
                        If rowz.Fecha = FechaRup Then
                            ImpVenta += rowz.Numerico1
                            ImpDevol += rowz.Numerico2
                            ImpOtr += rowz.Numerico3
                            ImpTra += rowz.Numerico4
                            NumVenta += rowz.NumericoInt1
                            NumDevol += rowz.NumericoInt2
                            NumTra += rowz.NumericoInt3
                            NumOtr += rowz.NumericoInt4
                            If AppConfiguration.AddReturnsToSales() = True Then
                                ImpVenta += ImpDevol
                                ImpDevol = 0
                                NumVenta += NumDevol
                                NumDevol = 0
                            End If
                            rowz.Numerico1 = ImpVenta
                            rowz.Numerico2 = ImpDevol
                            rowz.Numerico3 = ImpOtr
                            rowz.Numerico4 = ImpTra
                            rowz.NumericoInt1 = NumVenta
                            rowz.NumericoInt2 = NumDevol
                            rowz.NumericoInt3 = NumTra
                            rowz.NumericoInt4 = NumOtr
                            ExisteReg = True
                        End If
                    End If
                Next
                If ExisteReg = False Then
                    Linea = Linea + 1
                    If ParametroSQL("OpcionListar") = "'T'" Then DesTermRup = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(TermRup)
                    If ParametroSQL("OpcionListar") = "'L'" Then DesTermRup = LocalNameResolver.ObtenerDescripcionLocal(TermRup)
                    If ParametroSQL("OpcionListar") = "'G'" Then DesTermRup = GroupFilterBuilder.DescripcionGrupo(TermRup)
                    If AppConfiguration.AddReturnsToSales() = True Then
                        ImpVenta += ImpDevol
                        ImpDevol = 0
                        NumVenta += NumDevol
                        NumDevol = 0
                    End If
                    GeneralDT.AddGeneralRow(Linea, FechaRup, ImpVenta, ImpDevol, ImpOtr, ImpTra, ImpComp,
                                     NumEuroven, ImpEuroven, NumEurodev, 0, 0,
                                     NumVenta, NumDevol, NumTra, NumOtr, TermRup, DesTermRup, "", "", "", "", "", "", "", "", "")
                End If
            End If
            ' The parameter is assigned and the table bound only after every group has been
            ' flushed, so the report sees the final totals and the final HayFM value.
            AsignarParametro("HayFM", HayFM, True)
            Me.EnlazarListado(Me.GeneralDT)
        End Sub
    End Class
End Class
