' Two listings read sale document headers from Documentos_Cabecera, each filtered by a WHERE
' clause built from the same listing options: a terminal range, a local filter or a group filter,
' plus a date range and an optional shift. VatTerminalListing keeps rows with Tipo = 3 in tabla,
' sorted by Terminal, Fecha and Numero. It totals their taxable bases into per-terminal rows of
' tablaIva, and ImprimirListado then prints one page per terminal from both fields.
' PaymentsByClientReport keeps pending rows of every other Tipo within a client range and copies
' them into DeliveryNotesTable, which it binds for printing.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Partial Class VatTerminalListing : Inherits ParameterListing
        ''' <summary>
        ''' Header rows loaded by GenerarDatos; ImprimirListado walks them again and relies on their
        ''' Terminal, Fecha, Numero order.
        ''' </summary>
        Private tabla As New DsInformesDos.DtAlbaranesDataTable
        ''' <summary>
        ''' Per-terminal tax summary built by GenerarDatos; each row carries its slot index and
        ''' terminal, and ImprimirListado prints only the rows of the terminal it is on.
        ''' </summary>
        Private tablaIva As New DsInformes.IvaDataTable

        ''' <summary>
        ''' Builds the filter, loads the documents, then collapses their five base/rate/tax triples
        ''' into one summary row per distinct rate and terminal, and binds the main table and two
        ''' sublistings.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' Filled only at the end with every terminal and bound as the STerminal sublisting; it
            ' takes no part in the filtering.
            Dim GTA As New CapaDatos.DsTerminales.TerminalesDataTable

            Dim DATA As DsInformesDos.DtAlbaranesRow
            Dim ParamWhere As String = ""
            ' ParametroSQL returns values already quoted for SQL, so the option codes are compared
            ' with their quotes, as "'T'", "'L'" and "'G'".
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' A shift value of 'T' leaves out the Turno condition, so that value takes every
                ' shift.
                If ParametroSQL("Turno") = "'T'" Then
                    ParamWhere = "Tipo = 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ParamWhere = "Tipo = 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            ' With option L, the terminal bounds go to TerminalMaintenanceValidator, which returns
            ' a parenthesised fragment instead of a plain range.
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim SqlTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' An empty "()" fragment would make the clause invalid SQL, so it is replaced by a
                ' condition that matches terminal 0 only.
                If SqlTerminales.Trim = "()" Then SqlTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    ' The literal "AND" parts carry no spaces of their own at the joins; the
                    ' fragment must supply them, as the " (Terminal = 0) " fallback does.
                    ParamWhere = "Tipo = 3 AND" & SqlTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ParamWhere = "Tipo = 3 AND" & SqlTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Option G works like option L but asks GroupFilterBuilder for the fragment, with
                ' the same empty-fragment fallback.
                Dim SqlTerminalGrupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If SqlTerminalGrupos.Trim = "()" Then SqlTerminalGrupos = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    ParamWhere = "Tipo = 3 AND" & SqlTerminalGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    ParamWhere = "Tipo = 3 AND" & SqlTerminalGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            'Anteriormente para los albaranes manuales tambien se contemplaban los albaranes bloqueados de facturacion
            ParamWhere = ParamWhere & " AND FacturacionBloqueada = 'False'"

            'Seleccion de Vales
            Ta.FillMasivo(tabla, "Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4" & _
                                 ",IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Comensales,Facturado" & _
                                 ",Serie,Fecha", "Documentos_Cabecera", ParamWhere, "Terminal,Fecha,Numero", False)
            'Resumen de Iva
            Dim bases(99) As Decimal, importes(99) As Decimal, iva(99) As Decimal
            ' Index of the slot that the current base goes into; slots 0 to 99 of bases, importes
            ' and iva run in parallel and hold the rate, the summed base and the summed tax. The
            ' query behind tabla also excluded rows with FacturacionBloqueada set.
            Dim NumBaseImpo As Integer = 0
            ' Terminal of the previous row; 0 means no row has been read yet, so the first row
            ' never triggers a flush.
            Dim UltimoTerminal As Decimal = 0
            ' The query sorts rows by terminal, so each terminal forms one unbroken run, and a
            ' change of terminal marks the end of its totals.
            For Each DATA In tabla.Rows
                ' When the terminal changes, every used slot of the finished terminal becomes one
                ' tablaIva row tagged with that terminal, and then all slots are cleared.
                If UltimoTerminal <> 0 And DATA.Terminal <> UltimoTerminal Then
                    Dim h As Integer = 0
                    Do
                        If importes(h) <> 0 Then
                            ' A slot is written only when its summed base is non-zero, so unused
                            ' slots and slots whose bases cancelled out produce no row.
                            tablaIva.AddIvaRow(h, zSQL.FechaMinima, bases(h), importes(h), iva(h), 0, 0, 0, NombreImpuesto, " ", " ", UltimoTerminal)
                        End If
                        h = h + 1
                    Loop While h <= 99
                    ' Clearing is needed because the slot search matches on stored rates; leftover
                    ' values would mix the next terminal's totals with this one.
                    Dim H1 As Integer = 0
                    Do
                        bases(H1) = 0
                        importes(H1) = 0
                        iva(H1) = 0
                        H1 = H1 + 1
                    Loop While H1 <= 99
                End If
                ' The same slot search repeats for each of the five base columns, and zero bases
                ' are skipped.
                If DATA.Base1 <> 0 Then
                    NumBaseImpo = 0
                    Dim indice As Integer = 0
                    ' Takes the first slot whose stored rate equals this rate; otherwise it takes
                    ' the slot just after the last slot with a non-zero base. Example: rate 21
                    ' with base 100 goes to slot 0, then rate 10 with base 50 finds slot 0 used
                    ' with 21 and goes to slot 1, then rate 21 with base 200 matches slot 0, which
                    ' grows to 300.
                    Do
                        If bases(indice) = DATA.IVA1 Then
                            NumBaseImpo = indice
                            Exit Do
                        End If
                        If importes(indice) <> 0 Then NumBaseImpo = indice + 1
                        indice = indice + 1
                    Loop While indice <= 99
                    ' The rate is stored again even on a match, where it is unchanged; on a new
                    ' slot this store is what later searches match against.
                    bases(NumBaseImpo) = DATA.IVA1
                    importes(NumBaseImpo) += DATA.Base1
                    iva(NumBaseImpo) += DATA.Importe_IVA1
                End If
                If DATA.Base2 <> 0 Then
                    NumBaseImpo = 0
                    Dim indice As Integer = 0
                    Do
                        If bases(indice) = DATA.IVA2 Then
                            NumBaseImpo = indice
                            Exit Do
                        End If
                        If importes(indice) <> 0 Then NumBaseImpo = indice + 1
                        indice = indice + 1
                    Loop While indice <= 99
                    bases(NumBaseImpo) = DATA.IVA2
                    importes(NumBaseImpo) += DATA.Base2
                    iva(NumBaseImpo) += DATA.Importe_IVA2
                End If
                If DATA.Base3 <> 0 Then
                    NumBaseImpo = 0
                    Dim indice As Integer = 0
                    Do
                        If bases(indice) = DATA.IVA3 Then
                            NumBaseImpo = indice
                            Exit Do
                        End If
                        If importes(indice) <> 0 Then NumBaseImpo = indice + 1
                        indice = indice + 1
                    Loop While indice <= 99
                    bases(NumBaseImpo) = DATA.IVA3
                    importes(NumBaseImpo) += DATA.Base3
                    iva(NumBaseImpo) += DATA.Importe_IVA3
                End If
                If DATA.Base4 <> 0 Then
                    NumBaseImpo = 0
                    Dim indice As Integer = 0
                    Do
                        If bases(indice) = DATA.IVA4 Then
                            NumBaseImpo = indice
                            Exit Do
                        End If
                        If importes(indice) <> 0 Then NumBaseImpo = indice + 1
                        indice = indice + 1
                    Loop While indice <= 99
                    bases(NumBaseImpo) = DATA.IVA4
                    importes(NumBaseImpo) += DATA.Base4
                    iva(NumBaseImpo) += DATA.Importe_IVA4
                End If
                If DATA.Base5 <> 0 Then
                    NumBaseImpo = 0
                    Dim indice As Integer = 0
                    Do
                        If bases(indice) = DATA.IVA5 Then
                            NumBaseImpo = indice
                            Exit Do
                        End If
                        If importes(indice) <> 0 Then NumBaseImpo = indice + 1
                        indice = indice + 1
                    Loop While indice <= 99
                    bases(NumBaseImpo) = DATA.IVA5
                    importes(NumBaseImpo) += DATA.Base5
                    iva(NumBaseImpo) += DATA.Importe_IVA5
                End If
                ' This is set after the row is accumulated, so the flush above always closes the
                ' terminal of the previous row.
                UltimoTerminal = DATA.Terminal
            Next
            ' The loop flushes only on a change of terminal, so the last terminal's slots are
            ' written here; with no rows every slot is zero and nothing is added.
            Dim j As Integer = 0
            Do
                If importes(j) <> 0 Then tablaIva.AddIvaRow(j, zSQL.FechaMinima, bases(j), importes(j), iva(j), 0, 0, 0, NombreImpuesto, " ", " ", UltimoTerminal)
                j = j + 1
            Loop While j <= 99

            ' An empty filter and an empty order load the whole Terminales table.
            Ta.FillMasivo(GTA, "*", "Terminales", "", "", False)
            EnlazarListado(tabla)
            EnlazarSublistado("ResumenIva", tablaIva)
            EnlazarSublistado("STerminal", GTA)
        End Sub
        ''' <summary>
        ''' Prints a plain-text report to Zimpresora, one block per terminal: a header, the
        ''' documents with Facturado true, the documents with Facturado false (each group with a
        ''' total), and the terminal's tax summary. It reads tabla and tablaIva, which GenerarDatos
        ''' fills.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As CapaUtil.zClsListado.VarTrabajo, ByVal PrinterInfo As PrintSettings, ByVal Zimpresora As zClsImpresionGeneral)
            Dim FechaUltimaVenta As Date
            Dim D1 As DsInformesDos.DtAlbaranesRow

            Dim ErEscritura, ErEscritura1 As String

            Dim ErEscrituraBase, ErescrituraIva, Errescrituraveces As String
            Dim vtotbase, vtotiva, vtotveces As Decimal
            Dim totbase, totiva, totveces As Decimal

            Dim NumTerminal As Integer = 0
            Dim Descriptiva As String = ""

            ' This switch only decides whether each terminal page prints its listing number.
            Dim HayQueNumerar As Boolean = False
            If CBool(ParametroSQL("HayQueNumerar")) = True Then
                HayQueNumerar = True
            End If

            ' The printer's character width sets the line width, with a floor of 56 columns so the
            ' fixed-width detail columns still fit; Ralla is a dashed rule that width wide.
            VarTrabajo.Ancho = Convert.ToInt32(PrinterInfo.Impresora.Ancho_Caracteres)
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            ' The four company lines are printed centred, and only when a company name is set.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ErEscritura = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Zimpresora.EscribirTexto(ErEscritura)
                ErEscritura = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Zimpresora.EscribirTexto(ErEscritura)
                ErEscritura = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Zimpresora.EscribirTexto(ErEscritura)
                ErEscritura = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Zimpresora.EscribirTexto(ErEscritura)
                Zimpresora.EscribirTexto(" ")
            End If

            ' Collects the distinct terminals in the order they appear in tabla. NumTerm starts at
            ' -1, so with no rows the page loop below runs zero times and only the closing line is
            ' printed.
            Dim NumTerm As Integer = -1
            Dim AntTerminal As Decimal = -1
            Dim ListaTerminales() As Decimal = Nothing
            For Each D1 In tabla
                ' Because the rows are sorted by terminal, comparing with the previous terminal is
                ' enough to find each new one. The array then grows by one each time, with
                ' Preserve keeping the earlier entries.
                If D1.Terminal <> AntTerminal Then
                    AntTerminal = D1.Terminal
                    NumTerm = NumTerm + 1
                    If NumTerm = 0 Then
                        ReDim ListaTerminales(0)
                    Else
                        ReDim Preserve ListaTerminales(NumTerm)
                    End If
                    ListaTerminales(NumTerm) = AntTerminal
                End If
            Next
            ' Each pass prints the whole page for one terminal and resets the running totals and
            ' the date marker first, so nothing carries over from the previous terminal.
            For j As Integer = 0 To NumTerm
                vtotbase = 0
                vtotiva = 0
                vtotveces = 0
                ' FechaMinima acts as a "no date yet" marker, so the first document of the section
                ' gets a date heading.
                FechaUltimaVenta = zSQL.FechaMinima
                Zimpresora.EscribirTexto(TituloListado)
                ' The header lines are translated labels followed by the date range, the shift
                ' parameter as given, and the terminal number.
                Zimpresora.EscribirTexto(Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
                Zimpresora.EscribirTexto(Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
                Zimpresora.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
                Zimpresora.EscribirTexto(Traduc(4270) & CStr(ListaTerminales(j)))
                ' The terminal's description is looked up per page from its number.
                Descriptiva = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(ListaTerminales(j))
                Zimpresora.EscribirTexto(Descriptiva)
                ' The print time is shown only when MostrarHoraImpresion is set.
                If MostrarHoraImpresion Then
                    Zimpresora.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
                End If
                ' Each terminal page takes the next listing number of its own terminal.
                If HayQueNumerar Then
                    NumTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(ListaTerminales(j))
                    Zimpresora.EscribirTexto(Traduc(5897) & CStr(NumTerminal))
                End If
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                Zimpresora.EscribirTexto(Traduc(5944))
                '611111111111111111 12,240.00 12,240.00 25,680.00 1111
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)

                ' The column headings use the configured tax name and leave spaces so that the
                ' labels sit above the detail columns.
                Zimpresora.EscribirTexto(Traduc(6931) & "                " & Traduc(4068).ToUpper & "   " & NombreImpuesto & "     " & Traduc(3777).ToUpper & " R")
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                ' Select runs over the whole table on every pass, and the terminal test below
                ' keeps only the current page's rows.
                Dim Dfilas As DataRow() = tabla.Select("Facturado = 'True'")
                Dim Dfila As DsInformesDos.DtAlbaranesRow
                For Each Dfila In Dfilas
                    If Dfila.Terminal = ListaTerminales(j) Then
                        ' A date heading is printed whenever a document's date differs from the
                        ' previous printed document's date.
                        If Dfila.Fecha <> FechaUltimaVenta Then
                            Zimpresora.EscribirTexto(Traduc(6068) & CStr(Dfila.Fecha))
                            FechaUltimaVenta = Dfila.Fecha
                        End If
                        ' Each document's five bases and five tax amounts are summed into one
                        ' line. Example: bases 100 and 50 with taxes 21 and 5 give 150, 26 and a
                        ' total of 176.
                        totbase = Dfila.Base1 + Dfila.Base2 + Dfila.Base3 + Dfila.Base4 + Dfila.Base5
                        totiva = Dfila.Importe_IVA1 + Dfila.Importe_IVA2 + Dfila.Importe_IVA3 + Dfila.Importe_IVA4 + Dfila.Importe_IVA5
                        totveces = totbase + totiva
                        ' Fixed widths of 18, 7, 6 and 9 match the sample layout comment above.
                        ' The print count is formatted with width 0 and no decimals, so it takes
                        ' whatever width it needs.
                        ErEscritura = zFormatStr.sString(Dfila.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        ErEscritura1 = zFormatStr.sDecimal(totbase, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        ErEscrituraBase = zFormatStr.sDecimal(totiva, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        ErescrituraIva = zFormatStr.sDecimal(totveces, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        Errescrituraveces = zFormatStr.sDecimal(Dfila.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 0, zFormatStr.TipoAlineado.Derecha)
                        Zimpresora.EscribirTexto(ErEscritura & " " & ErEscritura1 & " " & ErEscrituraBase & " " & ErescrituraIva & " " & Errescrituraveces)
                        ' The running totals cover only the invoiced documents of this terminal
                        ' and are printed just below.
                        vtotbase = vtotbase + totbase
                        vtotiva = vtotiva + totiva
                        vtotveces = vtotveces + totveces
                    End If
                Next
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                '611111111111111111 12,240.00 12,240.00 25,680.00 1111
                ErEscritura = zFormatStr.sDecimal(vtotbase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ErEscritura1 = zFormatStr.sDecimal(vtotiva, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                ErEscrituraBase = zFormatStr.sDecimal(vtotveces, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                ' The totals line uses wider columns (10, 8, 10) than the detail lines, and the
                ' fixed "TOTAL" prefix lines it up under them.
                Zimpresora.EscribirTexto("TOTAL     " & ErEscritura & " " & ErEscritura1 & " " & ErEscrituraBase)


                ' The totals and the date marker are reset so that the second section sums and
                ' dates only its own documents.
                vtotbase = 0
                vtotiva = 0
                vtotveces = 0
                'Pendientes

                FechaUltimaVenta = zSQL.FechaMinima
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                ' The second section uses the same layout for documents whose Facturado flag is
                ' false.
                Zimpresora.EscribirTexto(Traduc(125).ToUpper)
                '611111111111111111 12,240.00 12,240.00 25,680.00 1111
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)

                Zimpresora.EscribirTexto(Traduc(6931) & "                " & Traduc(4068).ToUpper & "   " & NombreImpuesto & "     " & Traduc(3777).ToUpper & " R")
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                ' The array from the first section is reused and now holds only the non-invoiced
                ' rows.
                Dfilas = tabla.Select("Facturado = 'False'")
                For Each Dfila In Dfilas
                    If Dfila.Terminal = ListaTerminales(j) Then
                        If Dfila.Fecha <> FechaUltimaVenta Then
                            Zimpresora.EscribirTexto(Traduc(6068) & CStr(Dfila.Fecha))
                            FechaUltimaVenta = Dfila.Fecha
                        End If

                        totbase = Dfila.Base1 + Dfila.Base2 + Dfila.Base3 + Dfila.Base4 + Dfila.Base5
                        totiva = Dfila.Importe_IVA1 + Dfila.Importe_IVA2 + Dfila.Importe_IVA3 + Dfila.Importe_IVA4 + Dfila.Importe_IVA5
                        totveces = totbase + totiva
                        ErEscritura = zFormatStr.sString(Dfila.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        ErEscritura1 = zFormatStr.sDecimal(totbase, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        ErEscrituraBase = zFormatStr.sDecimal(totiva, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        ErescrituraIva = zFormatStr.sDecimal(totveces, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        Errescrituraveces = zFormatStr.sDecimal(Dfila.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 0, zFormatStr.TipoAlineado.Derecha)
                        Zimpresora.EscribirTexto(ErEscritura & " " & ErEscritura1 & " " & ErEscrituraBase & " " & ErescrituraIva & " " & Errescrituraveces)
                        vtotbase = vtotbase + totbase
                        vtotiva = vtotiva + totiva
                        vtotveces = vtotveces + totveces
                    End If
                Next
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                '611111111111111111 12,240.00 12,240.00 25,680.00 1111
                ErEscritura = zFormatStr.sDecimal(vtotbase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                ErEscritura1 = zFormatStr.sDecimal(vtotiva, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                ErEscrituraBase = zFormatStr.sDecimal(vtotveces, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)

                ' The second section's totals line starts with a translated label instead of
                ' "TOTAL".
                Zimpresora.EscribirTexto(Traduc(3777).ToUpper & "     " & ErEscritura & " " & ErEscritura1 & " " & ErEscrituraBase)
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)

                ' The tax summary title is centred and combines a translated label with the
                ' configured tax name.
                ErEscritura = zFormatStr.sString(Traduc(6118) & NombreImpuesto, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                Zimpresora.EscribirTexto(ErEscritura)
                Zimpresora.EscribirTexto(" ")
                '611111 112,240.00 12,240.00
                Zimpresora.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068).ToUpper & "      " & Traduc(6122) & " " & NombreImpuesto)
                Dim Difilas As DsInformes.IvaRow
                ' The summary rows come from the same GenerarDatos call. The terminal test keeps
                ' the ones built for this page, and they print in the order they were added, which
                ' is the slot order.
                For Each Difilas In tablaIva
                    If Difilas.Terminal = ListaTerminales(j) Then
                        ErEscritura = zFormatStr.sDecimal(Difilas.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        ErEscritura1 = zFormatStr.sDecimal(Difilas.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        ErEscrituraBase = zFormatStr.sDecimal(Difilas.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Zimpresora.EscribirTexto(ErEscritura & "    " & ErEscritura1 & "     " & ErEscrituraBase)
                    End If
                Next
                Zimpresora.EscribirTexto(VarTrabajo.Ralla)
                Zimpresora.EscribirTexto(" ")
            Next
            ' One centred closing line follows all the terminal pages, and it is printed even when
            ' there were no terminals.
            ErEscritura = zFormatStr.sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            Zimpresora.EscribirTexto(ErEscritura)
        End Sub
    End Class
    ''' <summary>
    ''' Listado de vales sin cobrar
    ''' </summary>
    Partial Class PaymentsByClientReport
        Inherits ParameterListing
        ''' <summary>
        ''' Receives the raw filtered headers with every column; used only inside GenerarDatos.
        ''' </summary>
        Private Tabla As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
        ''' <summary>
        ''' The flattened rows that are actually bound for printing, one per header row loaded
        ''' above.
        ''' </summary>
        Private DeliveryNotesTable As New DsInformesDos.DtAlbaranesNuevoDataTable

        ''' <summary>
        ''' Builds the same option-based filter as the terminal listing, but for documents whose
        ''' Tipo is not 3, with Pendiente true and a client code range. Each match is copied into
        ''' DeliveryNotesTable with its GS document number added.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' The client bounds are read as integers and joined into the clause without quotes,
            ' unlike the ParametroSQL values.
            Dim ClienteInicial As Integer = ParametroInt("ClienteInicial")
            Dim ClienteFinal As Integer = ParametroInt("ClienteFinal")
            Dim ParamWhere As String = ""
            ' Unlike VatTerminalListing, this filter has no FacturacionBloqueada condition, and
            ' the client range is always applied.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    ParamWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & _
                                 " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Pendiente = 'True' AND Codigo_Cliente >= " & ClienteInicial & " AND Codigo_Cliente <= " & ClienteFinal
                Else
                    ParamWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & _
                                 " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Pendiente = 'True' AND Codigo_Cliente >= " & ClienteInicial & " AND Codigo_Cliente <= " & ClienteFinal
                End If
            End If
            ' Option L gets its terminal fragment and its empty-fragment fallback the same way as
            ' in VatTerminalListing.
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim SqlTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If SqlTerminales.Trim = "()" Then SqlTerminales = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    ParamWhere = "Tipo <> 3 AND" & SqlTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                     " AND Pendiente = 'True' AND Codigo_Cliente >= " & ClienteInicial & " AND Codigo_Cliente <= " & ClienteFinal
                Else
                    ParamWhere = "Tipo <> 3 AND" & SqlTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & _
                    " AND Pendiente = 'True' AND Codigo_Cliente >= " & ClienteInicial & " AND Codigo_Cliente <= " & ClienteFinal
                End If
            End If
            ' Option G uses the group fragment from GroupFilterBuilder, with the same fallback.
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim SqlTerminalGrupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If SqlTerminalGrupos.Trim = "()" Then SqlTerminalGrupos = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    ParamWhere = "Tipo <> 3 AND" & SqlTerminalGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & _
                     " AND Pendiente = 'True' AND Codigo_Cliente >= " & ClienteInicial & " AND Codigo_Cliente <= " & ClienteFinal
                Else
                    ParamWhere = "Tipo <> 3 AND" & SqlTerminalGrupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & _
                    " AND Pendiente = 'True' AND Codigo_Cliente >= " & ClienteInicial & " AND Codigo_Cliente <= " & ClienteFinal
                End If
            End If
            ' The rows are ordered by client, then date, then document number; the copy below
            ' keeps that order.
            Ta.FillMasivo(Tabla, "*", "Documentos_Cabecera", ParamWhere, "Codigo_Cliente,Fecha,Numero_Documento", False)
            Dim NumeroDocumentoGS As Decimal
            Dim Difila As CapaDatos.DsDocumentos.Documentos_CabeceraRow
            ' Select with no filter returns every row in the table as a DataRow array.
            Dim DfilaList As DataRow() = Tabla.Select
            For Each Difila In DfilaList
                ' The GS number is looked up separately for each document from its series and
                ' number.
                NumeroDocumentoGS = DocumentoVenta.ObtenerNumeroDocumentoGS(Difila.Serie, Difila.Numero)
                ' Total_Con_Propina is copied as the amount. The last three arguments fill the
                ' remaining columns with 0, an empty string and 0 for every row.
                DeliveryNotesTable.AddDtAlbaranesNuevoRow(Difila.Total_Con_Propina, Difila.Fecha, Difila.Numero_Documento, Difila.Numero, Difila.Codigo_Cliente, Difila.Nombre_Cliente, Difila.Serie, NumeroDocumentoGS, 0, "", 0)
            Next
            ' AcceptChanges marks the added rows as unchanged before the table is bound to the
            ' listing.
            DeliveryNotesTable.AcceptChanges()
            EnlazarListado(DeliveryNotesTable)
        End Sub
    End Class
End Class
