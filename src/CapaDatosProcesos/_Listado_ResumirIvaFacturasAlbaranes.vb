' Builds the data for a VAT report of sales documents grouped by terminal. GenerarDatos turns the
' report parameters into a filter and column list, and loads the matching document headers into
' DtDocIvaFac. It then adds up each document's five base/rate/VAT slots per terminal and rate into
' DtResumenIva. When the data spans more than one terminal, it also builds grand totals per rate
' across all terminals into DtResumenIva_Total. Finally it binds these tables and a terminal list
' to the report.
Imports CapaUtil
Imports CapaDatos

Partial Public Class SalesReports3
Partial Public Class IvaTerminalListing
    Inherits ParameterListing
    ''' <summary>
    ''' Header rows loaded from Documentos_Cabecera; the main listing's data, read twice more for
    ''' the per-terminal sums and the several-terminals check.
    ''' </summary>
    Private DtDocIvaFac As New DsInformesPuente.DtDocIvaFacDataTable
    ''' <summary>
    ''' One row per terminal and VAT rate with a nonzero base, numbered across all terminals in the
    ''' order they are written.
    ''' </summary>
    Private DtResumenIva As New DsInformes.IvaDataTable
    ''' <summary>
    ''' Grand totals per rate across terminals; filled only when more than one terminal appears.
    ''' </summary>
    Private DtResumenIva_Total As New DsInformes.IvaDataTable

    Protected Overrides Sub GenerarDatos()

        Dim xfDocumentoCabeceraPuente As CapaDatosProcesos.DsInformesPuente.DtDocIvaFacRow
        Dim xRazoSocialTpv As String

        Dim xListado, xOrden As String

        xListado = ""

        ' A value of 0 filters and reports by Fecha; any other value uses Fecha_Sistema, which is
        ' aliased back to Fecha in the column list below.
        Dim xOpcion As PrintMode = ParametroSQL("LeerDocumentosPorFecha")
        Dim xCampoFecha As String
        If xOpcion = 0 Then
            xCampoFecha = "Fecha"
        Else
            xCampoFecha = "Fecha_Sistema"
        End If

        ' ParametroSQL returns values already in SQL literal form, which is why the option is
        ' compared with its quotes; the dates and terminal bounds are pasted into the filter the
        ' same way.
        If ParametroSQL("OpcionListar") = "'T'" Then
            xListado = "Tipo = 4 AND " & _
                       "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                       "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                       xCampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                       xCampoFecha & " <= " & ParametroSQL("FechaFinal")
        End If


        ' 'L' and 'G' take their terminal set from a helper instead of a plain range; for any
        ' option other than 'T', 'L' or 'G', xListado stays empty.
        If ParametroSQL("OpcionListar") = "'L'" Then
            Dim xRangoTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), _
                                                              ParametroDec("TerminalFinal"), "")

            ' An empty list "()" would break the filter, so it is replaced with a single-terminal
            ' condition; the spaces around it matter because the pieces are joined with no
            ' separator.
            If xRangoTerminales.Trim = "()" Then
                xRangoTerminales = " (Terminal = 0) "
            End If

            xListado = "Tipo = 4 AND" & _
                        xRangoTerminales & _
                        "AND " & _
                        xCampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                        xCampoFecha & " <= " & ParametroSQL("FechaFinal")
        End If

        If ParametroSQL("OpcionListar") = "'G'" Then
            Dim xRangoTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

            If xRangoTerminales.Trim = "()" Then
                xRangoTerminales = " (Terminal = 0) "
            End If

            xListado = "Tipo = 4 AND" & _
                        xRangoTerminales & _
                        "AND " & _
                        xCampoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                        xCampoFecha & " <= " & ParametroSQL("FechaFinal")
        End If

        If xOpcion = 0 Then
            ' The column list, not a sort order; both variants yield a column named Fecha, so the
            ' report layout does not depend on the date option.
            xOrden = "Terminal,Fecha,Numero_Documento,Serie,Nombre_Cliente,CIF_Cliente,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5"
        Else
            xOrden = "Terminal,Fecha_Sistema as Fecha,Numero_Documento,Serie,Nombre_Cliente,CIF_Cliente,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5"
        End If

        Ta.FillMasivo(DtDocIvaFac, xOrden, "Documentos_Cabecera", xListado, "", False, True, "")

        ' Parallel arrays indexed by slot: rate, summed base, summed VAT. Filled slots stay
        ' contiguous from index 0, and they have room for up to 100 distinct rates.
        Dim DtResIva(99) As Decimal
        Dim DtResBase(99) As Decimal
        Dim DtResImporte(99) As Decimal

        Dim nPos As Integer = 0
        Dim xPosF As Integer = 0
        Dim xTerminal As Decimal = 0
        ' Sorting by Terminal keeps each terminal's rows together, which the break test below
        ' depends on.
        For Each xfDocumentoCabeceraPuente In DtDocIvaFac.Select("", "Terminal")

            ' A terminal change flushes the previous terminal's slots. A terminal of 0 never
            ' triggers a flush, so the first row starts accumulating without one.
            If xfDocumentoCabeceraPuente.Terminal <> xTerminal And xTerminal > 0 Then
                xRazoSocialTpv = TerminalMaintenanceValidator.ObtenerRazonSocialTerminal(xTerminal)
                For I As Integer = 0 To 99
                    If DtResBase(I) <> 0 Then
                        xPosF = xPosF + 1
                        DtResumenIva.AddIvaRow(xPosF, zSQL.FechaMinima(), DtResIva(I), DtResBase(I), DtResImporte(I), 0, 0, 0, " ", " ", xRazoSocialTpv, xTerminal)
                    End If
                Next

                ' Cleared so the next terminal starts from empty slots.
                For I As Integer = 0 To 99
                    DtResIva(I) = 0
                    DtResBase(I) = 0
                    DtResImporte(I) = 0
                Next

            End If

            ' Slot lookup: use the slot already holding this rate, otherwise the slot after the
            ' last one with a nonzero base. Example: with slots 21 and 10 filled, rate 4 gives
            ' nPos 2, and rate 10 stops at 1. The same search repeats for Base2 to Base5.
            If xfDocumentoCabeceraPuente.Base1 <> 0 Then
                nPos = 0
                For I As Integer = 0 To 99
                    If DtResIva(I) = xfDocumentoCabeceraPuente.IVA1 Then
                        nPos = I
                        Exit For
                    Else
                        If DtResBase(I) <> 0 Then
                            nPos = I + 1
                        End If
                    End If
                Next I

                DtResIva(nPos) = xfDocumentoCabeceraPuente.IVA1
                DtResBase(nPos) = DtResBase(nPos) + xfDocumentoCabeceraPuente.Base1
                DtResImporte(nPos) = DtResImporte(nPos) + xfDocumentoCabeceraPuente.Importe_IVA1

            End If

            If xfDocumentoCabeceraPuente.Base2 <> 0 Then
                nPos = 0
                For I As Integer = 0 To 99
                    If DtResIva(I) = xfDocumentoCabeceraPuente.IVA2 Then
                        nPos = I
                        Exit For
                    Else
                        If DtResBase(I) <> 0 Then
                            nPos = I + 1
                        End If
                    End If
                Next I

                DtResIva(nPos) = xfDocumentoCabeceraPuente.IVA2
                DtResBase(nPos) = DtResBase(nPos) + xfDocumentoCabeceraPuente.Base2
                DtResImporte(nPos) = DtResImporte(nPos) + xfDocumentoCabeceraPuente.Importe_IVA2

            End If

            If xfDocumentoCabeceraPuente.Base3 <> 0 Then
                nPos = 0
                For I As Integer = 0 To 99
                    If DtResIva(I) = xfDocumentoCabeceraPuente.IVA3 Then
                        nPos = I
                        Exit For
                    Else
                        If DtResBase(I) <> 0 Then
                            nPos = I + 1
                        End If
                    End If
                Next I

                DtResIva(nPos) = xfDocumentoCabeceraPuente.IVA3
                DtResBase(nPos) = DtResBase(nPos) + xfDocumentoCabeceraPuente.Base3
                DtResImporte(nPos) = DtResImporte(nPos) + xfDocumentoCabeceraPuente.Importe_IVA3

            End If

            If xfDocumentoCabeceraPuente.Base4 <> 0 Then
                nPos = 0
                For I As Integer = 0 To 99
                    If DtResIva(I) = xfDocumentoCabeceraPuente.IVA4 Then
                        nPos = I
                        Exit For
                    Else
                        If DtResBase(I) <> 0 Then
                            nPos = I + 1
                        End If
                    End If
                Next I

                DtResIva(nPos) = xfDocumentoCabeceraPuente.IVA4
                DtResBase(nPos) = DtResBase(nPos) + xfDocumentoCabeceraPuente.Base4
                DtResImporte(nPos) = DtResImporte(nPos) + xfDocumentoCabeceraPuente.Importe_IVA4

            End If

            If xfDocumentoCabeceraPuente.Base5 <> 0 Then
                nPos = 0
                For I As Integer = 0 To 99
                    If DtResIva(I) = xfDocumentoCabeceraPuente.IVA5 Then
                        nPos = I
                        Exit For
                    Else
                        If DtResBase(I) <> 0 Then
                            nPos = I + 1
                        End If
                    End If
                Next I

                DtResIva(nPos) = xfDocumentoCabeceraPuente.IVA5
                DtResBase(nPos) = DtResBase(nPos) + xfDocumentoCabeceraPuente.Base5
                DtResImporte(nPos) = DtResImporte(nPos) + xfDocumentoCabeceraPuente.Importe_IVA5

            End If
            xTerminal = xfDocumentoCabeceraPuente.Terminal

        Next

        ' Flushes the last terminal, which the loop's break test never reaches.
        If xTerminal > 0 Then
            xRazoSocialTpv = TerminalMaintenanceValidator.ObtenerRazonSocialTerminal(xTerminal)
            For I As Integer = 0 To 99
                If DtResBase(I) <> 0 Then
                    xPosF = xPosF + 1
                    DtResumenIva.AddIvaRow(xPosF, zSQL.FechaMinima(), DtResIva(I), DtResBase(I), DtResImporte(I), 0, 0, 0, " ", " ", xRazoSocialTpv, xTerminal)
                End If
            Next
        End If


        ' Reset so the same arrays can be reused for the totals across all terminals.
        For I As Integer = 0 To 99
            DtResIva(I) = 0
            DtResBase(I) = 0
            DtResImporte(I) = 0
        Next

        Dim xCalcularTotales As Boolean = False

        ' Merges the per-terminal rows by rate, treating Numerico1, 2 and 3 as rate, base and VAT
        ' amount. Two terminals with 21% rows end up in one slot.
        For Each xRowIva As CapaDatosProcesos.DsInformes.IvaRow In DtResumenIva
            nPos = 0
            For I As Integer = 0 To 99
                If DtResIva(I) = xRowIva.Numerico1 Then
                    nPos = I
                    Exit For
                Else
                    If DtResBase(I) <> 0 Then
                        nPos = I + 1
                    End If
                End If
            Next I

            DtResIva(nPos) = xRowIva.Numerico1
            DtResBase(nPos) = DtResBase(nPos) + xRowIva.Numerico2
            DtResImporte(nPos) = DtResImporte(nPos) + xRowIva.Numerico3
            '' Calcular Totales Generales
            xCalcularTotales = True

        Next

        xPosF = 0
        ' Starts at -1, which no terminal code matches, so the first row only records its
        ' terminal.
        Dim xTerminalDocumentoCabecera As Decimal = -1
        Dim xVariosTerminales As Boolean = False


        Dim xRows() As DataRow = DtDocIvaFac.Select("", "Terminal")

        For Each Row As CapaDatosProcesos.DsInformesPuente.DtDocIvaFacRow In xRows

            ' The rows are sorted, so any change of terminal means at least two terminals; the
            ' scan stops at the first one.
            If xTerminalDocumentoCabecera <> Row.Terminal And xTerminalDocumentoCabecera <> -1 Then
                xVariosTerminales = True
                Exit For
            End If
            xTerminalDocumentoCabecera = Row.Terminal
        Next

        If xVariosTerminales = True Then

            If xCalcularTotales = True Then
                For I As Integer = 0 To 99
                    If DtResBase(I) <> 0 Then
                        xPosF = xPosF + 1
                        ' The label is translated text 1384 followed by the rate and "%"; the
                        ' terminal fields are left blank or 0 because the row covers all
                        ' terminals.
                        DtResumenIva_Total.AddIvaRow(xPosF, zSQL.FechaMinima(), DtResIva(I), DtResBase(I), DtResImporte(I), 0, 0, 0, Traducs.Traducs.Traduc(1384) & DtResIva(I).ToString & "%", " ", " ", 0)
                    End If
                Next
            End If
            ' Tells the report whether to show the totals section.
            AsignarParametro("VariosTerminales", True, True)
        Else
            AsignarParametro("VariosTerminales", False, True)
        End If

        Dim DtTerid As New CapaDatos.DsTerminales.TerminalesDataTable
        ' The full terminal list (Codigo, Descripcion), passed to the report as the DtTerminales
        ' sublisting.
        Ta.Fill(DtTerid, "Codigo,Descripcion", "Terminales", "", "", True, True, "")

        ' The sublisting names must match the data sources the report expects.
        EnlazarListado(DtDocIvaFac)
        EnlazarSublistado("ResumenIva", DtResumenIva)
        EnlazarSublistado("DtResumenIvaTotal", DtResumenIva_Total)
        EnlazarSublistado("DtTerminales", DtTerid)

    End Sub

End Class
End Class
