' Builds the data behind a VAT listing report. It composes a filter from the report parameters
' (terminal range, locals or groups, date column, shift) and bulk-loads matching Tipo 6 document
' headers into dtDocIva. Each row's five base/rate/tax slots are then folded into per-rate totals,
' which are written to dtDocIvaI each time the terminal changes. A second pass merges those rows
' into cross-terminal totals in dtDocIvaIT, but only when more than one terminal is present.
' Finally the terminals table is loaded and all four tables are bound to the report.
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Partial Public Class IvaListing
        Inherits ParameterListing
        ''' <summary>
        ''' Document rows as loaded, ordered by terminal; bound as the main listing and also scanned
        ''' to detect several terminals.
        ''' </summary>
        Private dtDocIva As New DsInformesPuente.DtDocIvaDataTable
        ''' <summary>
        ''' Per-terminal rate summary: Numerico1 is the rate, Numerico2 the summed base and
        ''' Numerico3 the summed tax, as written by AddIvaRow below.
        ''' </summary>
        Private dtDocIvaI As New DsInformes.IvaDataTable
        ''' <summary>
        ''' Grand totals per rate across all terminals; stays empty when only one terminal appears.
        ''' </summary>
        Private dtDocIvaIT As New DsInformes.IvaDataTable

        Protected Overrides Sub GenerarDatos()  'Creamos las tablas  
            Dim sWhere As String = ""
            ' A value of 0 groups by Fecha and any other value by Fecha_Sistema. The Campos list
            ' below aliases Fecha_Sistema as Fecha, so the ordering and the report always see a
            ' column named Fecha.
            Dim iPorFecha As PrintMode = Me.ParametroSQL("LeerDocumentosPorFecha")
            Dim sFechaPorLaQueAgrupo As String

            If iPorFecha = 0 Then
                sFechaPorLaQueAgrupo = "Fecha"
            Else
                sFechaPorLaQueAgrupo = "Fecha_Sistema"
            End If

            ' ParametroSQL returns values already quoted, hence the comparison with "'T'". A Turno
            ' of 'T' leaves out the shift condition. If OpcionListar is none of T, L or G, sWhere
            ' stays empty.
            If Me.ParametroSQL("OpcionListar") = "'T'" Then
                If Me.ParametroSQL("Turno") = "'T'" Then
                    sWhere = "Tipo = 6 AND Terminal >= " + Me.ParametroSQL("TerminalInicial") + " AND " +
                             "Terminal <= " + Me.ParametroSQL("TerminalFinal") + " AND " +
                             sFechaPorLaQueAgrupo & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & sFechaPorLaQueAgrupo & " <= " & Me.ParametroSQL("FechaFinal")
                Else
                    sWhere = "Tipo = 6 AND Terminal >= " + Me.ParametroSQL("TerminalInicial") + " AND " +
                             "Terminal <= " + Me.ParametroSQL("TerminalFinal") + " AND " +
                             sFechaPorLaQueAgrupo & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & sFechaPorLaQueAgrupo & " <= " & Me.ParametroSQL("FechaFinal") & " AND " + "Turno = " & Me.ParametroSQL("Turno")
                End If
            End If


            If Me.ParametroSQL("OpcionListar") = "'L'" Then
                Dim sTerminales As String
                sTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")

                ' An empty filter "()" is replaced by Terminal = 0 so the WHERE clause stays
                ' complete. The replacement carries its own spaces because it is concatenated
                ' directly between the AND keywords.
                If sTerminales.Trim = "()" Then sTerminales = " (Terminal = 0) "
                If Me.ParametroSQL("Turno") = "'T'" Then
                    sWhere = "Tipo = 6 AND" + sTerminales + "AND " & sFechaPorLaQueAgrupo & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & sFechaPorLaQueAgrupo & " <= " & Me.ParametroSQL("FechaFinal")
                Else
                    sWhere = "Tipo = 6 AND" + sTerminales + "AND " & sFechaPorLaQueAgrupo & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & sFechaPorLaQueAgrupo & " <= " & Me.ParametroSQL("FechaFinal") & " AND " + "Turno = " & Me.ParametroSQL("Turno")
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'G'" Then
                Dim sGrupos As String
                sGrupos = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "")

                ' Same empty-filter substitution as for locals, applied to the terminal-group
                ' filter.
                If sGrupos.Trim = "()" Then sGrupos = " (Terminal = 0) "
                If Me.ParametroSQL("Turno") = "'T'" Then
                    sWhere = "Tipo = 6 AND" + sGrupos + "AND " & sFechaPorLaQueAgrupo & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & sFechaPorLaQueAgrupo & " <= " & Me.ParametroSQL("FechaFinal")
                Else
                    sWhere = "Tipo = 6 AND" + sGrupos + "AND " & sFechaPorLaQueAgrupo & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & sFechaPorLaQueAgrupo & " <= " & Me.ParametroSQL("FechaFinal") & " AND " + "Turno = " & Me.ParametroSQL("Turno")
                End If
            End If

            Dim Campos As String

            If iPorFecha = 0 Then
                Campos = "Terminal,Fecha,Numero_Documento,Serie,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5"
            Else
                Campos = "Terminal,Fecha_Sistema as Fecha,Numero_Documento,Serie,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5"
            End If

            ' Ordering by Terminal first is required, because the grouping loop below emits a
            ' terminal's totals only when the terminal value changes.
            ta.FillMasivo(dtDocIva, Campos, "Documentos_Cabecera", sWhere, "Terminal,Fecha,Numero", False, True, "")

            'Calculamos el listado por el iva

            Dim B(99), C(99), D(99) As Decimal

            ' B, C and D are parallel 100-slot accumulators: rate, summed base and summed tax. A
            ' slot counts as used while its C is nonzero.
            Dim dtDoc As DsInformesPuente.DtDocIvaRow
            Dim dtInf As DsInformes.IvaRow
            Dim a, k, i, m, j, n, lin As Integer

            Dim HayTipos As Boolean = False

            Dim Terminal As Decimal
            Dim HayVariosTerminales As Boolean = False

            Terminal = 0
            k = 0
            j = 0
            Terminal = 0

            'Recorremos el data table para el agrupamiento por IVA
            For Each dtDoc In dtDocIva.Rows
                ' Terminal starts at 0, so the first row never triggers a flush. On a change,
                ' every used slot is written as one row with a running k, the minimum date and the
                ' previous terminal, and then all slots are zeroed.
                If dtDoc.Terminal <> Terminal And Terminal > 0 Then
                    'Cambio de terminal. Agrupamos y vaciamos tabla de agrupamiento.
                    a = 0
                    Do
                        If C(a) <> 0 Then
                            k = k + 1
                            dtDocIvaI.AddIvaRow(k, zSQL.FechaMinima(), B(a), C(a), _
                                        D(a), 0, 0, 0, " ", " ", " ", Terminal)
                        End If
                        a = a + 1
                    Loop Until a > 99
                    i = 0
                    Do
                        B(i) = 0
                        C(i) = 0
                        D(i) = 0
                        i = i + 1
                    Loop Until i > 99
                End If
                'Base1
                If dtDoc.Base1 <> 0 Then
                    ' Slot search: the loop takes the first slot whose rate equals IVA1. Otherwise
                    ' j ends one past the last used slot. Example: slot 0 holds rate 21 and slot 1
                    ' holds rate 10; rate 10 gives j = 1, while rate 4 matches nothing and gives j
                    ' = 2.
                    j = 0
                    m = 0
                    Do
                        If B(m) = dtDoc.IVA1 Then
                            j = m
                            Exit Do
                        End If
                        If C(m) <> 0 Then j = m + 1
                        m = m + 1
                    Loop Until m > 99
                    B(j) = dtDoc.IVA1
                    C(j) += dtDoc.Base1
                    D(j) += dtDoc.Importe_IVA1
                End If
                'Base2
                If dtDoc.Base2 <> 0 Then
                    ' The same search is repeated for slots 2 to 5. A zero base never creates or
                    ' touches a slot.
                    j = 0
                    n = 0
                    Do
                        If B(n) = dtDoc.IVA2 Then
                            j = n
                            Exit Do
                        End If
                        If C(n) <> 0 Then j = n + 1
                        n = n + 1
                    Loop Until n > 99
                    B(j) = dtDoc.IVA2
                    C(j) += dtDoc.Base2
                    D(j) += dtDoc.Importe_IVA2
                End If
                'Base3
                If dtDoc.Base3 <> 0 Then
                    j = 0
                    n = 0
                    Do
                        If B(n) = dtDoc.IVA3 Then
                            j = n
                            Exit Do
                        End If
                        If C(n) <> 0 Then j = n + 1
                        n = n + 1
                    Loop Until n > 99
                    B(j) = dtDoc.IVA3
                    C(j) += dtDoc.Base3
                    D(j) += dtDoc.Importe_IVA3
                End If
                'Base4
                If dtDoc.Base4 <> 0 Then
                    j = 0
                    n = 0
                    Do
                        If B(n) = dtDoc.IVA4 Then
                            j = n
                            Exit Do
                        End If
                        If C(n) <> 0 Then j = n + 1
                        n = n + 1
                    Loop Until n > 99
                    B(j) = dtDoc.IVA4
                    C(j) += dtDoc.Base4
                    D(j) += dtDoc.Importe_IVA4
                End If
                'Base5
                If dtDoc.Base5 <> 0 Then
                    j = 0
                    n = 0
                    Do
                        If B(n) = dtDoc.IVA5 Then
                            j = n
                            Exit Do
                        End If
                        If C(n) <> 0 Then j = n + 1
                        n = n + 1
                    Loop Until n > 99
                    B(j) = dtDoc.IVA5
                    C(j) += dtDoc.Base5
                    D(j) += dtDoc.Importe_IVA5
                End If
                ' Remembered so the next row can detect a terminal change, and so the final flush
                ' knows which terminal it belongs to.
                Terminal = dtDoc.Terminal
            Next

            ' Flushes the last terminal's totals. With no rows, Terminal is still 0 and nothing is
            ' written.
            If Terminal > 0 Then
                'Se vacía la tabla de agregación
                a = 0
                Do
                    If C(a) <> 0 Then
                        k = k + 1
                        dtDocIvaI.AddIvaRow(k, zSQL.FechaMinima(), B(a), C(a), _
                                    D(a), 0, 0, 0, " ", " ", " ", Terminal)
                    End If
                    a = a + 1
                Loop Until a > 99
            End If

            'Se vacía la tabla de traspaso de datos
            lin = 0
            ' The arrays are cleared so they can be reused as cross-terminal accumulators.
            Do
                B(lin) = 0
                C(lin) = 0
                D(lin) = 0
                lin += 1
            Loop Until lin > 99

            ' Merges every per-terminal row into totals by rate with the same slot search.
            ' HayTipos records that at least one summary row exists.
            For Each dtInf In dtDocIvaI
                j = 0
                n = 0
                Do
                    If B(n) = dtInf.Numerico1 Then
                        j = n
                        Exit Do
                    End If
                    If C(n) <> 0 Then j = n + 1
                    n += 1
                Loop Until n > 99
                B(j) = dtInf.Numerico1
                C(j) += dtInf.Numerico2
                D(j) += dtInf.Numerico3
                HayTipos = True
            Next

            'Se vuelve a recorrer la tabla para ver si hay más de un terminal
            k = 0
            ' -1 acts as the "no terminal seen yet" sentinel. Rows are sorted by terminal, and the
            ' first differing value sets the flag and stops the scan.
            Terminal = -1

            For Each dtDoc In dtDocIva.Select("", "Terminal")
                If Terminal <> dtDoc.Terminal And Terminal <> -1 Then
                    HayVariosTerminales = True
                    Exit For
                End If
                Terminal = dtDoc.Terminal
            Next

            'Vaciamos la tabla de traspaso resumen

            If HayVariosTerminales = True Then

                'Se vacía la tabla de traspaso

                If HayTipos = True Then
                    lin = 0
                    Do
                        If C(lin) <> 0 Then
                            k = k + 1
                            ' Each total row is labelled with translated text 1384 followed by the
                            ' rate and "%", and uses terminal 0 since it spans all terminals.
                            dtDocIvaIT.AddIvaRow(k, zSQL.FechaMinima(), B(lin), C(lin), _
                                        D(lin), 0, 0, 0, Traduc(1384) & B(lin).ToString & "%", " ", " ", 0)
                        End If

                        lin = lin + 1
                    Loop Until lin > 99
                End If

                ' Tells the report whether several terminals were found, so it can decide on
                ' showing the grand-total subreport.
                Me.AsignarParametro("VariosTerminales", True, True)

            Else
                Me.AsignarParametro("VariosTerminales", False, True)
            End If

            Dim dtTer As New DsTerminales.TerminalesDataTable

            ' Terminal codes and descriptions for the DtTerminales subreport.
            ta.Fill(dtTer, "Codigo,Descripcion", "Terminales", "", "", True, True, "")

            ' Binds the main listing and then the three subreports under the names the report
            ' layout expects.
            Me.EnlazarListado(dtDocIva)
            Me.EnlazarSublistado("ResumenIva", dtDocIvaI)
            Me.EnlazarSublistado("ResumenIvaTotal", dtDocIvaIT)
            Me.EnlazarSublistado("DtTerminales", dtTer)

        End Sub
    End Class
End Class
