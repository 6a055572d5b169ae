' Builds a VAT summary by rate and terminal from sales document headers for a report. GenerarDatos
' assembles a filter from the report parameters, loads the matching headers into dtDocIva, and
' walks them in terminal order. For each terminal it accumulates up to five base/rate pairs per
' document into rate slots, then writes them to dtResumenIva. It then re-aggregates those rows by
' rate into dtResumenIvaClienteTotal when more than one terminal appears. The results, plus a
' terminal code/description table, are bound to the main listing and its sub-listings.
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

#Region " DocumentosIvaPorTasaYTerminal"

    Partial Public Class IvaByTerminalListing : Inherits ParameterListing
        ''' <summary>
        ''' Headers read from Documentos_Cabecera; feeds both the per-terminal accumulation and the
        ''' main listing binding.
        ''' </summary>
        Private dtDocIva As New DsInformesPuente.DtDocIvaDataTable
        ''' <summary>
        ''' One row per terminal and VAT rate with a non-zero base; Numerico1, Numerico2 and
        ''' Numerico3 carry rate, base and VAT amount.
        ''' </summary>
        Private dtResumenIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Grand totals per VAT rate across all terminals; filled only when the headers span more
        ''' than one terminal.
        ''' </summary>
        Private dtResumenIvaClienteTotal As New DsInformes.IvaDataTable

        Protected Overrides Sub GenerarDatos()

            Dim drCabecera As CapaDatosProcesos.DsInformesPuente.DtDocIvaRow
            Dim Terminal As String
            Dim Filtro As String = ""

            ' The LeerDocumentosPorFecha parameter chooses between the document date and the
            ' system date; the same choice drives both the filter and the selected column.
            Dim v_LeerDocumentosPorFecha As PrintMode = CType(CInt(ParametroSQL("LeerDocumentosPorFecha")), PrintMode)
            Dim CampoFecha As String
            If v_LeerDocumentosPorFecha = PrintMode.Normal Then
                CampoFecha = "Fecha"
            Else
                CampoFecha = "Fecha_Sistema"
            End If

            ' ParametroSQL returns values already quoted for SQL, so the options are compared
            ' against quoted literals. A Turno of 'T' adds no shift condition; any other value
            ' filters on that shift.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo = 1 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo = 1 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The initial and final terminal parameters are passed to the local-based filter
                ' builder here rather than used as a direct range. An empty "()" result is
                ' replaced with "Terminal = 0" so the concatenated filter stays well formed.
                Dim Condicion As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Condicion.Trim = "()" Then Condicion = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo = 1 AND" & Condicion & "AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo = 1 AND" & Condicion & "AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Same as the 'L' branch, but the condition comes from the terminal group filter
                ' builder.
                Dim Condicion As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Condicion.Trim = "()" Then Condicion = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo = 1 AND" & Condicion & "AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo = 1 AND" & Condicion & "AND " & CampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & CampoFecha & " <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' In the system-date mode Fecha_Sistema is aliased as Fecha so dtDocIva's Fecha column
            ' is filled either way.
            Dim v_Campos As String
            If v_LeerDocumentosPorFecha = PrintMode.Normal Then
                v_Campos = "Terminal,Fecha,Numero_Documento,Serie,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5"
            Else
                v_Campos = "Terminal,Fecha_Sistema as Fecha,Numero_Documento,Serie,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5"
            End If
            Ta.FillMasivo(dtDocIva, v_Campos, "Documentos_Cabecera", Filtro, "", False, True, "")

            ' Parallel slot arrays: the rate in v_Iva, summed base in v_Base and summed VAT amount
            ' in v_CuotaIva share one index. Used slots are kept contiguous from index 0.
            Dim v_Iva As Decimal() = New Decimal(99) {}
            Dim v_Base As Decimal() = New Decimal(99) {}
            Dim v_CuotaIva As Decimal() = New Decimal(99) {}
            ' v_TerminalActual is the terminal being accumulated; 0 means none yet. v_PosicionT
            ' numbers summary rows continuously across all terminals.
            Dim v_TerminalActual As Decimal = 0
            Dim v_Posicion As Integer = 0
            Dim v_PosicionT As Integer = 0

            v_TerminalActual = 0

            ' Sorting by Terminal puts each terminal's documents together, so a change of terminal
            ' marks the end of a group.
            For Each drCabecera In dtDocIva.Select("", "Terminal")
                ' On a terminal change, the finished terminal's non-zero slots are written as
                ' summary rows and the slots are cleared for the next terminal.
                If drCabecera.Terminal <> v_TerminalActual And v_TerminalActual > 0 Then
                    Terminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(v_TerminalActual)
                    For i = 0 To 99
                        If v_Base(i) <> 0 Then
                            v_PosicionT = v_PosicionT + 1
                            dtResumenIva.AddIvaRow(v_PosicionT, zSQL.FechaMinima(), v_Iva(i), v_Base(i), v_CuotaIva(i), 0, 0, 0, " ", " ", Terminal, v_TerminalActual)
                        End If
                    Next
                    For i = 0 To 99
                        v_Iva(i) = 0
                        v_Base(i) = 0
                        v_CuotaIva(i) = 0
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''
                If drCabecera.Base1 <> 0 Then

                    ' Finds the slot for this rate: an exact match stops the search; otherwise the
                    ' position moves past each used slot. For example, with slots holding 21 and
                    ' 10 and a new rate of 4, the position ends at 2, the first free slot.
                    v_Posicion = 0

                    For i = 0 To 99
                        If v_Iva(i) = drCabecera.IVA1 Then
                            v_Posicion = i
                            Exit For
                        Else
                            If v_Base(i) = 0 Then
                            Else
                                v_Posicion = i + 1
                            End If
                        End If
                    Next
                    ' Whether the slot is reused or new, the rate is stored and the base and VAT
                    ' amount are added to its running sums.
                    v_Iva(v_Posicion) = drCabecera.IVA1
                    v_Base(v_Posicion) += drCabecera.Base1
                    v_CuotaIva(v_Posicion) += drCabecera.Importe_IVA1
                End If
                ''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''
                If drCabecera.Base2 <> 0 Then

                    ' Same slot search and accumulation for the second base/rate pair; pairs three
                    ' to five repeat it.
                    v_Posicion = 0

                    For i = 0 To 99
                        If v_Iva(i) = drCabecera.IVA2 Then
                            v_Posicion = i
                            Exit For
                        Else
                            If v_Base(i) = 0 Then
                            Else
                                v_Posicion = i + 1
                            End If
                        End If
                    Next
                    v_Iva(v_Posicion) = drCabecera.IVA2
                    v_Base(v_Posicion) += drCabecera.Base2
                    v_CuotaIva(v_Posicion) += drCabecera.Importe_IVA2
                End If
                ''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''
                If drCabecera.Base3 <> 0 Then
                    v_Posicion = 0
                    For i = 0 To 99
                        If v_Iva(i) = drCabecera.IVA3 Then
                            v_Posicion = i
                            Exit For
                        Else
                            If v_Base(i) = 0 Then
                            Else
                                v_Posicion = i + 1
                            End If
                        End If
                    Next
                    v_Iva(v_Posicion) = drCabecera.IVA3
                    v_Base(v_Posicion) += drCabecera.Base3
                    v_CuotaIva(v_Posicion) += drCabecera.Importe_IVA3
                End If
                ''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''
                If drCabecera.Base4 <> 0 Then
                    v_Posicion = 0
                    For i = 0 To 99
                        If v_Iva(i) = drCabecera.IVA4 Then
                            v_Posicion = i
                            Exit For
                        Else
                            If v_Base(i) = 0 Then
                            Else
                                v_Posicion = i + 1
                            End If
                        End If
                    Next
                    v_Iva(v_Posicion) = drCabecera.IVA4
                    v_Base(v_Posicion) += drCabecera.Base4
                    v_CuotaIva(v_Posicion) += drCabecera.Importe_IVA4
                End If
                ''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''
                If drCabecera.Base5 <> 0 Then
                    v_Posicion = 0
                    For i = 0 To 99
                        If v_Iva(i) = drCabecera.IVA5 Then
                            v_Posicion = i
                            Exit For
                        Else
                            If v_Base(i) = 0 Then
                            Else
                                v_Posicion = i + 1
                            End If
                        End If
                    Next
                    v_Iva(v_Posicion) = drCabecera.IVA5
                    v_Base(v_Posicion) += drCabecera.Base5
                    v_CuotaIva(v_Posicion) += drCabecera.Importe_IVA5
                End If
                ''''''''''''''''''''''''''''''''''''''''
                v_TerminalActual = drCabecera.Terminal
            Next

            ' The loop only flushes on a change, so the last terminal's slots are written here.
            If v_TerminalActual > 0 Then
                Terminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(v_TerminalActual)
                For i = 0 To 99
                    If v_Base(i) <> 0 Then
                        v_PosicionT = v_PosicionT + 1
                        dtResumenIva.AddIvaRow(v_PosicionT, zSQL.FechaMinima(), v_Iva(i), v_Base(i), v_CuotaIva(i), 0, 0, 0, " ", " ", Terminal, v_TerminalActual)
                    End If
                Next
            End If

            ' The slots are cleared so the same arrays can be reused to total the summary rows by
            ' rate.
            For i = 0 To 99
                v_Iva(i) = 0
                v_Base(i) = 0
                v_CuotaIva(i) = 0
            Next

            Dim dr As CapaDatosProcesos.DsInformes.IvaRow
            Dim HayTotal As Boolean = False

            ' Re-aggregates per-terminal rows by rate with the same slot search. For example,
            ' terminal 1 at 21% with base 100 and terminal 2 at 21% with base 50 give one slot of
            ' 21 with base 150. HayTotal records that at least one row exists.
            For Each dr In dtResumenIva
                v_Posicion = 0
                For i = 0 To 99
                    If v_Iva(i) = dr.Numerico1 Then
                        v_Posicion = i
                        Exit For
                    Else
                        If v_Base(i) = 0 Then
                        Else
                            v_Posicion = i + 1
                        End If
                    End If
                Next
                v_Iva(v_Posicion) = dr.Numerico1
                v_Base(v_Posicion) += dr.Numerico2
                v_CuotaIva(v_Posicion) += dr.Numerico3
                HayTotal = True
            Next

            Dim drCabecera2 As CapaDatosProcesos.DsInformesPuente.DtDocIvaRow
            ' Starting from -1, a second distinct Terminal value in the sorted headers is enough
            ' to set HayMasDeUnTerminal and stop scanning.
            v_PosicionT = 0
            Dim v_TerminalActual2 As Decimal = -1
            Dim HayMasDeUnTerminal As Boolean = False
            For Each drCabecera2 In dtDocIva.Select("", "Terminal")
                If v_TerminalActual2 <> drCabecera2.Terminal And v_TerminalActual2 <> -1 Then
                    HayMasDeUnTerminal = True
                    Exit For
                End If
                v_TerminalActual2 = drCabecera2.Terminal
            Next

            If HayMasDeUnTerminal = True Then

                If HayTotal = True Then
                    For i = 0 To 99
                        If v_Base(i) <> 0 Then
                            v_PosicionT = v_PosicionT + 1
                            ' Each total row is labelled with a translated text followed by the
                            ' rate and a percent sign; the terminal columns are left blank and 0.
                            dtResumenIvaClienteTotal.AddIvaRow(v_PosicionT, zSQL.FechaMinima(), v_Iva(i), v_Base(i), v_CuotaIva(i), 0, 0, 0, Traduc(1384) & v_Iva(i).ToString & "%", " ", " ", 0)
                        End If
                    Next
                End If
                ' VariosTerminales is passed to the report so it can choose whether to present the
                ' cross-terminal totals.
                AsignarParametro("VariosTerminales", True, True)
            Else
                AsignarParametro("VariosTerminales", False, True)
            End If

            Dim dtTerminales As New DsTerminales.TerminalesDataTable
            ' Loads the code and description of every terminal, unfiltered, for the DtTerminales
            ' sub-listing.
            Ta.Fill(dtTerminales, "Codigo,Descripcion", "Terminales", "", "", True, True, "")

            ' The main listing shows the individual headers; the two VAT summaries and the
            ' terminal table are bound by name as sub-listings.
            EnlazarListado(dtDocIva)
            EnlazarSublistado("ResumenIva", dtResumenIva)
            EnlazarSublistado("ResumenIvaTotal", dtResumenIvaClienteTotal)
            EnlazarSublistado("DtTerminales", dtTerminales)

        End Sub

    End Class

#End Region

End Class
