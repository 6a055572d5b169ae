' Builds an IVA summary report over documents of Tipo 5 in Documentos_Cabecera, filtered by a
' terminal range, a terminal list or a terminal group, and by a date range. GenerarDatos loads the
' matching headers and walks them in terminal order. For each terminal it folds each document's
' five base/rate/amount triples into per-rate buckets and writes one DtResumenIva row per rate. It
' then regroups those rows by rate into grand totals, which reach DtResumenIvaTotal only when more
' than one terminal was loaded. Last, it sets VariosTerminales and binds the header table as the
' main listing and both summary tables as sub-listings.
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaDatos

Partial Public Class SalesReports3
    Partial Public Class IvaSummaryListing
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers loaded by GenerarDatos; they are bound as the main listing.
        ''' </summary>
        Private DtDocIvaFacRec As New DsInformesDos.DtDocIvaFacRecDataTable
        ''' <summary>
        ''' One row per rate per terminal, with summed base and IVA amount, tagged with that
        ''' terminal.
        ''' </summary>
        Private DtResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' One row per rate summed across all terminals, filled only when several terminals were
        ''' loaded.
        ''' </summary>
        Private DtResumenIvaTotal As New DsInformes.IvaDataTable

        '==============================================================
        ' Generar Datos
        '==============================================================
        Protected Overrides Sub GenerarDatos()
            Dim Reg As DsInformesDos.DtDocIvaFacRecRow

            ' cWhere stays empty when OpcionListar is none of 'T', 'L' or 'G'. Options are
            ' compared with their quotes because ParametroSQL yields SQL literal text, which is
            ' pasted straight into the clause.
            Dim cWhere As String = ""
            ' Picks the header date that both filters and feeds the report: PrintMode.Normal uses
            ' Fecha, and any other value uses Fecha_Sistema.
            Dim tFechaTicket As PrintMode = ParametroSQL("LeerDocumentosPorFecha")
            Dim cFechaTicket As String
            If tFechaTicket = PrintMode.Normal Then
                cFechaTicket = "Fecha"
            Else
                cFechaTicket = "Fecha_Sistema"
            End If

            '===============================================
            ' Filtramos Por Tickets recibidos
            '===============================================
            If ParametroSQL("OpcionListar") = "'T'" Then cWhere = "Tipo = 5 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & cFechaTicket & " >= " & ParametroSQL("FechaInicial") & " AND " & cFechaTicket & " <= " & ParametroSQL("FechaFinal")

            '===============================================
            ' Filtramos Por Listado de Terminales
            '===============================================
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim cListadoTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty list "()" is swapped for a Terminal = 0 test so the clause stays well
                ' formed. The spaces around it are needed because the concatenation below adds
                ' none on either side.
                If cListadoTerminales.Trim = "()" Then cListadoTerminales = " (Terminal = 0) "
                cWhere = "Tipo = 5 AND" & cListadoTerminales & "AND " & cFechaTicket & " >= " & ParametroSQL("FechaInicial") & " AND " & cFechaTicket & " <= " & ParametroSQL("FechaFinal")
            End If

            '===============================================
            ' Filtramos Por Listado de Grupos
            '===============================================
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Same as the 'L' branch, but the terminal list comes from the group filter built
                ' from the same decimal bounds.
                Dim cListadoTerminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If cListadoTerminales.Trim = "()" Then cListadoTerminales = " (Terminal = 0) "
                cWhere = "Tipo = 5 AND" & cListadoTerminales & "AND " & cFechaTicket & " >= " & ParametroSQL("FechaInicial") & " AND " & cFechaTicket & " <= " & ParametroSQL("FechaFinal")
            End If

            Dim cCampos As String
            If tFechaTicket = PrintMode.Normal Then
                cCampos = "Terminal,Fecha,Numero_Documento,Serie,Nombre_Cliente,CIF_Cliente,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
            "Importe_IVA4,Importe_IVA5,Fecha_Fra_Rectificada,Fra_Rectificada"
            Else
                ' Aliasing Fecha_Sistema as Fecha keeps the column name in DtDocIvaFacRec the same
                ' whichever date was chosen.
                cCampos = "Terminal,Fecha_Sistema as Fecha,Numero_Documento,Serie,Nombre_Cliente,CIF_Cliente,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3," &
            "Importe_IVA4,Importe_IVA5,Fecha_Fra_Rectificada,Fra_Rectificada"
            End If

            Ta.FillMasivo(DtDocIvaFacRec, cCampos, "Documentos_Cabecera", cWhere, "", False, True, "")

            ' These are three parallel 100-slot arrays (indices 0 to 99); the same index holds a
            ' rate, its summed base and its summed IVA amount. Slots fill from 0 upward, and a
            ' slot counts as used while its base is nonzero. A 101st distinct rate would index
            ' past the end.
            Dim iva_array_tot_cli(99) As Decimal
            Dim bas_array_tot_cli(99) As Decimal
            Dim imp_array_tot_cli(99) As Decimal

            ' Holds the previous row's terminal; 0 means no row has been processed yet.
            Dim terminal As Decimal = 0
            ' Used as the bucket slot index found by each rate search.
            Dim terminal_actual As Integer = 0

            ' Counts rows added to a summary table; it restarts at 0 for the total table.
            Dim nElementosVarios As Integer = 0

            Dim i As Integer

            terminal = 0

            ' Sorting by Terminal keeps each terminal's documents together, so a change of
            ' terminal flushes and clears the previous terminal's buckets. The flush needs the
            ' previous terminal to be above 0, so rows with terminal 0 are not flushed on their
            ' own; their amounts stay in the buckets for the next terminal.
            For Each Reg In DtDocIvaFacRec.Select("", "Terminal")
                If Not Reg.Terminal = terminal And terminal > 0 Then
                    For i = 0 To 99
                        If Not bas_array_tot_cli(i) = 0 Then
                            nElementosVarios += 1
                            DtResumenIva.AddIvaRow(nElementosVarios, zSQL.FechaMinima(), iva_array_tot_cli(i), bas_array_tot_cli(i), imp_array_tot_cli(i), 0, 0, 0, " ", " ", "  ", terminal)
                        End If
                    Next
                    For i = 0 To 99
                        iva_array_tot_cli(i) = 0
                        bas_array_tot_cli(i) = 0
                        imp_array_tot_cli(i) = 0
                    Next
                End If
                '****
                If Not Reg.Base1 = 0 Then
                    terminal_actual = 0
                    'busca la base correspon al iva que toca
                    For i = 0 To 99
                        ' Suppose slot 0 holds rate 21 with a nonzero base and IVA1 is 10. At i=0
                        ' the rate misses but the base is set, so the candidate becomes 1. Slot 1
                        ' is empty, so nothing changes, and the loop ends on slot 1, the first
                        ' free slot. A matching rate exits early and reuses its slot.
                        If iva_array_tot_cli(i) = Reg.IVA1 Then
                            terminal_actual = i
                            Exit For
                        ElseIf Not bas_array_tot_cli(i) = 0 Then
                            terminal_actual = i + 1
                        End If
                    Next i 'termina el for 1
                    ' Suppose docs A (Base1 100, IVA1 21, amount 21) and B (Base1 200, IVA1 21,
                    ' amount 42) are on one terminal. Both land in slot 0, which ends as 21, 300,
                    ' 63.
                    iva_array_tot_cli(terminal_actual) = Reg.IVA1
                    bas_array_tot_cli(terminal_actual) += Reg.Base1
                    imp_array_tot_cli(terminal_actual) += Reg.Importe_IVA1
                End If
                '****
                If Not Reg.Base2 = 0 Then
                    terminal_actual = 0
                    'busca la base correspon al iva que toca
                    For i = 0 To 99
                        ' Same slot search as for the first triple, applied to the second rate.
                        If iva_array_tot_cli(i) = Reg.IVA2 Then
                            terminal_actual = i
                            Exit For
                        ElseIf Not bas_array_tot_cli(i) = 0 Then
                            terminal_actual = i + 1
                        End If
                    Next i 'termina el for 1
                    iva_array_tot_cli(terminal_actual) = Reg.IVA2
                    bas_array_tot_cli(terminal_actual) += Reg.Base2
                    imp_array_tot_cli(terminal_actual) += Reg.Importe_IVA2
                End If
                '****
                If Not Reg.Base3 = 0 Then
                    terminal_actual = 0
                    'busca la base correspon al iva que toca
                    For i = 0 To 99
                        ' Same slot search, applied to the third rate.
                        If iva_array_tot_cli(i) = Reg.IVA3 Then
                            terminal_actual = i
                            Exit For
                        ElseIf Not bas_array_tot_cli(i) = 0 Then
                            terminal_actual = i + 1
                        End If
                    Next i 'termina el for 1
                    iva_array_tot_cli(terminal_actual) = Reg.IVA3
                    bas_array_tot_cli(terminal_actual) += Reg.Base3
                    imp_array_tot_cli(terminal_actual) += Reg.Importe_IVA3
                End If
                '*** 
                If Not Reg.Base4 = 0 Then
                    terminal_actual = 0
                    'busca la base correspon al iva que toca
                    For i = 0 To 99
                        ' Same slot search, applied to the fourth rate.
                        If iva_array_tot_cli(i) = Reg.IVA4 Then
                            terminal_actual = i
                            Exit For
                        ElseIf Not bas_array_tot_cli(i) = 0 Then
                            terminal_actual = i + 1
                        End If
                    Next i 'termina el for 1
                    iva_array_tot_cli(terminal_actual) = Reg.IVA4
                    bas_array_tot_cli(terminal_actual) += Reg.Base4
                    imp_array_tot_cli(terminal_actual) += Reg.Importe_IVA4
                End If
                '****
                If Not Reg.Base5 = 0 Then
                    terminal_actual = 0
                    'busca la base correspon al iva que toca
                    For i = 0 To 99
                        ' Same slot search, applied to the fifth rate.
                        If iva_array_tot_cli(i) = Reg.IVA5 Then
                            terminal_actual = i
                            Exit For
                        ElseIf Not bas_array_tot_cli(i) = 0 Then
                            terminal_actual = i + 1
                        End If
                    Next i 'termina el for 1
                    iva_array_tot_cli(terminal_actual) = Reg.IVA5
                    bas_array_tot_cli(terminal_actual) += Reg.Base5
                    imp_array_tot_cli(terminal_actual) += Reg.Importe_IVA5
                End If
                '****
                terminal = Reg.Terminal
            Next

            Dim FilaArrays As Integer
            ' The last terminal's buckets are still pending after the loop and are flushed here,
            ' again only when that terminal is above 0.
            If terminal > 0 Then
                Dim ii As Integer
                For ii = 0 To 99
                    If Not bas_array_tot_cli(ii) = 0 Then
                        nElementosVarios += 1
                        DtResumenIva.AddIvaRow(nElementosVarios, zSQL.FechaMinima(), iva_array_tot_cli(ii), bas_array_tot_cli(ii), imp_array_tot_cli(ii), 0, 0, 0, " ", " ", " ", terminal)
                    End If
                Next
            End If

            ' Clearing lets the same arrays serve as grand-total buckets across all terminals.
            For i = 0 To 99
                iva_array_tot_cli(i) = 0
                bas_array_tot_cli(i) = 0
                imp_array_tot_cli(i) = 0
            Next

            Dim Resumen As Boolean = False

            ' Regroups the per-terminal rows by rate with the same slot search, reading rate, base
            ' and amount from Numerico1, Numerico2 and Numerico3. Resumen turns True once any
            ' summary row exists.
            For Each RegIva As DsInformes.IvaRow In DtResumenIva
                terminal_actual = 0
                'busca la base correspon al iva que toca
                For FilaArrays = 0 To 99
                    If iva_array_tot_cli(FilaArrays) = RegIva.Numerico1 Then
                        terminal_actual = FilaArrays
                        Exit For
                    ElseIf Not bas_array_tot_cli(FilaArrays) = 0 Then
                        terminal_actual = FilaArrays + 1
                    End If
                Next
                iva_array_tot_cli(terminal_actual) = RegIva.Numerico1
                bas_array_tot_cli(terminal_actual) += RegIva.Numerico2
                imp_array_tot_cli(terminal_actual) += RegIva.Numerico3
                Resumen = True
            Next

            '===============================================
            ' Escribimos el Resumen
            '===============================================
            nElementosVarios = 0
            ' -1 marks that no row has been seen yet. The scan stops at the first terminal that
            ' differs from the one before it in sorted order, so variosTerminales is True only
            ' when at least two distinct terminals were loaded.
            Dim acumularTerminales As Decimal = -1D
            Dim variosTerminales As Boolean = False
            For Each dtR As DsInformesDos.DtDocIvaFacRecRow In DtDocIvaFacRec.Select("", "Terminal")
                If acumularTerminales <> dtR.Terminal And acumularTerminales <> -1D Then
                    variosTerminales = True
                    Exit For
                End If
                acumularTerminales = dtR.Terminal
            Next

            If variosTerminales Then
                If Resumen Then
                    For FilaArrays = 0 To 99
                        If Not bas_array_tot_cli(FilaArrays) = 0 Then
                            nElementosVarios += 1
                            ' Total rows carry terminal 0 and a label of translated text 1384
                            ' followed by the rate and "%", so rate 21 ends in "21%".
                            DtResumenIvaTotal.AddIvaRow(nElementosVarios, zSQL.FechaMinima(), iva_array_tot_cli(FilaArrays), bas_array_tot_cli(FilaArrays), imp_array_tot_cli(FilaArrays), 0, 0, 0, Traducs.Traducs.Traduc(1384) & iva_array_tot_cli(FilaArrays).ToString & "%", " ", " ", 0D)
                        End If
                    Next
                End If
                ' Tells the report that grand totals apply; with one terminal, DtResumenIvaTotal
                ' stays empty and the parameter is False.
                AsignarParametro("VariosTerminales", True, True)
            Else
                AsignarParametro("VariosTerminales", False, True)
            End If

            ' The sub-listing names must match those the report expects for the per-terminal and
            ' total IVA tables.
            EnlazarListado(DtDocIvaFacRec)
            EnlazarSublistado("ResumenIva", DtResumenIva)
            EnlazarSublistado("DtResumenIvaTotal", DtResumenIvaTotal)
        End Sub
    End Class
End Class
