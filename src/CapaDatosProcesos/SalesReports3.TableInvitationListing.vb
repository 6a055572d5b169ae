' Builds a printed listing of invited lines on table documents, one row per document. GenerarDatos
' composes a filter string from the listing option, terminal range, dates and shift, and fills
' tablaMesasInvita with per-line sums. It then collapses those lines into one General row per
' document number, with summed price and cost, in tablaGeneral. ImprimirListado later reads
' tablaGeneral to print a header, one line per document and grand totals, so GenerarDatos must run
' first.
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class TableInvitationListing
        Inherits ParameterListing
        ''' <summary>
        ''' Receives the joined, summed document lines from FillMasivo; only GenerarDatos reads it.
        ''' </summary>
        Private tablaMesasInvita As New DsInformes.DtMesasInvitaDataTable
        ''' <summary>
        ''' One row per document with Mesa &gt; 0, written by GenerarDatos and read back sorted by
        ''' Cadena1 in ImprimirListado.
        ''' </summary>
        Private tablaGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Each branch keeps only invited lines (Invitacion = 'True') and excludes Tipo 4; they
        ''' differ only in how terminals are restricted. When OpcionListar is none of 'T', 'L' or
        ''' 'G', sFiltro stays an empty string.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim oDtGeneral As DsInformes.DtMesasInvitaRow
            Dim sFiltro As String = ""
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' A Turno value of 'T' means every shift, so no Turno condition is added; any
                ' other value adds an equality test on Documentos_Lineas.Turno.
                If ParametroSQL("Turno") = "'T'" Then
                    ' Terminal mode uses a plain inclusive range, TerminalInicial to
                    ' TerminalFinal, on Documentos_Lineas.Terminal.
                    sFiltro = "Documentos_Lineas.Invitacion = 'True' AND Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sFiltro = "Documentos_Lineas.Invitacion = 'True' AND Documentos_Lineas.Tipo <> 4 AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ' In 'L' mode the terminal condition comes from TerminalMaintenanceValidator,
                ' built over the decimal terminal range with the Documentos_Lineas. prefix.
                Dim filtro As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                ' An empty "()" result would be invalid SQL, so it is swapped for a condition on
                ' terminal 0 that keeps the query well formed.
                If filtro.Trim = "()" Then
                    filtro = " (Documentos_Lineas.Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    ' No spaces are added around filtro here, so the filter string must carry its
                    ' own leading and trailing blanks, as the terminal-0 fallback does.
                    sFiltro = "Documentos_Lineas.Invitacion = 'True' AND Documentos_Lineas.Tipo <> 4 AND" _
                              & filtro & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") _
                              & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sFiltro = "Documentos_Lineas.Invitacion = 'True' AND Documentos_Lineas.Tipo <> 4 AND" & filtro & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Group mode gets its terminal condition from GroupFilterBuilder; the empty-result
                ' fallback and the string joining below follow the same rules as the 'L' branch.
                Dim filtro As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If filtro.Trim = "()" Then
                    filtro = " (Documentos_Lineas.Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    sFiltro = "Documentos_Lineas.Invitacion = 'True' AND Documentos_Lineas.Tipo <> 4 AND" _
                              & filtro & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") _
                              & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    sFiltro = "Documentos_Lineas.Invitacion = 'True' AND Documentos_Lineas.Tipo <> 4 AND" & filtro & "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno")
                End If
            End If
            Dim TablaS As String = ""
            Dim TablaG As String = ""
            ' Non-summed columns come first, then per-line amounts each multiplied by Unidades, so
            ' every SUM is a total over units rather than a unit price.
            TablaS = "Documentos_Cabecera.Numero_Documento, Documentos_Lineas.PLU_Aux_Combinado, " & vbCrLf &
                     "                        Documentos_Cabecera.Total_Documento, Documentos_Cabecera.Empleado_Cierre, Documentos_Cabecera.Mesa, Documentos_Cabecera.Comensales , " & vbCrLf &
                     "                        SUM(Documentos_Lineas.Precio_Teorico_Venta * Documentos_Lineas.UnidadeS) AS Precio_Teorico_Venta, " & vbCrLf &
                     "                        SUM(Documentos_Lineas.PMC * Documentos_Lineas.UnidadeS) AS PMC, " & vbCrLf &
                     "                        SUM(Documentos_Lineas.PMC_Base_Combinado * Documentos_Lineas.UnidadeS) AS PMC_Base_Combinado,  " & vbCrLf &
                     "                        SUM(Documentos_Lineas.PMC_Aux_Combinado * Documentos_Lineas.UnidadeS) AS PMC_Aux_Combinado"
            ' Lines are matched to their header on both Serie and Numero; matching on Numero alone
            ' would mix documents from different series.
            TablaG = "Documentos_Lineas INNER JOIN Documentos_Cabecera ON " & vbCrLf &
                     "                        Documentos_Lineas.Serie = Documentos_Cabecera.Serie AND " & vbCrLf &
                     "                        Documentos_Lineas.Numero = Documentos_Cabecera.Numero"
            ' Lists exactly the non-summed columns of TablaS; keep the two in step when adding or
            ' removing a selected column.
            Dim CampoOrdenacion As String = "Documentos_Cabecera.Numero_Documento,Documentos_Cabecera.Total_Documento, Documentos_Cabecera.Empleado_Cierre, Documentos_Cabecera.Mesa, Documentos_Cabecera.Comensales, Documentos_Lineas.PLU_Aux_Combinado"
            Ta.FillMasivo(tablaMesasInvita, TablaS, TablaG, sFiltro, "Numero_Documento", False, True, CampoOrdenacion)
            ' Running state for the control break: the current document number, a 1-based row
            ' counter and the header values of the last line seen.
            Dim numeroDocAnterior As String = ""
            Dim iRegistro As Decimal = 0
            Dim oMesa As Decimal
            Dim oEmpleado_Cierre As Decimal
            Dim oComensales As Decimal
            Dim oTotalDocumento As Decimal
            Dim dImportePrecio As Decimal = 0 'Nuevo campo de precio
            Dim dImporteCoste As Decimal = 0 'Nuevo campo de coste

            For Each oDtGeneral In tablaMesasInvita

                ' Lines with Mesa of 0 or below are skipped entirely and never start or end a
                ' document group.
                If oDtGeneral.Mesa > 0 Then

                    ' Grouping depends on lines of one document arriving together. When the number
                    ' changes, the finished document is written out and the accumulators are
                    ' reset. The empty-string check stops a blank row from being written before
                    ' the first document.
                    If oDtGeneral.Numero_Documento <> numeroDocAnterior Then
                        If numeroDocAnterior <> "" Then
                            iRegistro = iRegistro + 1
                            ' Header values come from the previous line, and the row's text column
                            ' takes numeroDocAnterior, the document just finished, not the one now
                            ' starting.
                            tablaGeneral.AddGeneralRow(iRegistro, CapaUtil.zSQL.FechaMinima, oMesa, oEmpleado_Cierre, oComensales, oTotalDocumento, dImportePrecio, dImporteCoste, 0, 0, 0, 0, 0, 0, 0, 0, 0, numeroDocAnterior, "", "", "", "", "", "", "", "", "")
                            dImportePrecio = 0
                            dImporteCoste = 0
                        End If
                    End If
                    dImportePrecio = dImportePrecio + oDtGeneral.Precio_Teorico_Venta
                    ' Cost depends on whether the line is a combination. When PLU_Aux_Combinado is
                    ' set, the base and auxiliary costs are added; otherwise PMC is used. Example:
                    ' a plain line with price 10 and PMC 4, plus a combination with price 6,
                    ' auxiliary 1.5 and base 2, gives price 16 and cost 4 + 3.5 = 7.5.
                    If oDtGeneral.PLU_Aux_Combinado > 0 Then
                        dImporteCoste = dImporteCoste + (oDtGeneral.PMC_Aux_Combinado + oDtGeneral.PMC_Base_Combinado)
                    Else
                        dImporteCoste = dImporteCoste + oDtGeneral.PMC
                    End If

                    numeroDocAnterior = oDtGeneral.Numero_Documento
                    ' Mesa, Empleado_Cierre, Comensales and Total_Documento come from the document
                    ' header, so every line of one document carries the same values and keeping
                    ' the last one is enough.
                    oMesa = oDtGeneral.Mesa
                    oEmpleado_Cierre = oDtGeneral.Empleado_Cierre
                    oComensales = oDtGeneral.Comensales
                    oTotalDocumento = oDtGeneral.Total_Documento

                End If

            Next

            ' The loop only writes a document when the next one begins, so the last document is
            ' written here. If no line had Mesa > 0, numeroDocAnterior is still empty and
            ' tablaGeneral gets no rows.
            If numeroDocAnterior <> "" Then
                iRegistro = iRegistro + 1
                tablaGeneral.AddGeneralRow(iRegistro, CapaUtil.zSQL.FechaMinima, oMesa, oEmpleado_Cierre, oComensales, oTotalDocumento, dImportePrecio, dImporteCoste, 0, 0, 0, 0, 0, 0, 0, 0, 0, numeroDocAnterior, "", "", "", "", "", "", "", "", "")
                dImportePrecio = 0
                dImporteCoste = 0
            End If

            EnlazarListado(tablaGeneral)
        End Sub


        ''' <summary>
        ''' Writes in order: optional company block, title, date and shift lines, terminal range
        ''' labels for the chosen option, optional print time and listing number, column headings,
        ''' document lines, totals and a closing line.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal tVars As CapaUtil.zClsListado.VarTrabajo, ByVal Ticket As PrintSettings, ByVal Imp As CapaUtil.zClsImpresionGeneral)

            Dim Impresion As String, str1 As String, str2 As String, str3 As String, str4 As String, str5 As String, str6 As String, str7 As String
            Dim oDtGeneral As DsInformes.GeneralRow
            Dim iRetNum As Integer = 0

            Dim iImpNumEmpNum As Boolean = False

            ' When HayQueNumerar is set, a listing number is printed below, taken from
            ' ObtenerNumeroListado for the initial terminal.
            If ParametroSQL("HayQueNumerar") Then iImpNumEmpNum = True

            ' Inic variables de ancho. Linea de separación y posc (col de totales a la izquierda)
            tVars.Ancho = Convert.ToInt32(Ticket.Impresora.Ancho_Caracteres)

            ' Width is held at 56 or more. A document line uses 18+3+3+3+7+6+6 characters plus 6
            ' separating spaces, which is 52, so it always fits.
            If tVars.Ancho < 56 Then tVars.Ancho = 56
            tVars.Ralla = New String("-"c, tVars.Ancho)

            ' The four company lines print only when a company name is given, each centred to the
            ' ticket width.
            If Parametro("ParamNombreEmp") <> "" Then
                Impresion = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), tVars.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Impresion)
                Impresion = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), tVars.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Impresion)
                Impresion = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), tVars.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Impresion)
                Impresion = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), tVars.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Impresion)
                Imp.EscribirTexto(" ")
            End If

            Imp.EscribirTexto(TituloListado)


            Imp.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Imp.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

            Imp.EscribirTexto(Traduc(5891) & (Parametro("Turno")).ToString)

            If ParametroSQL("OpcionListar") = "'T'" Then
                Imp.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
                Imp.EscribirTexto(Parametro("DescTermIni"))
                Imp.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
                Imp.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Imp.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
                Imp.EscribirTexto(Parametro("DescTermIni"))
                Imp.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
                Imp.EscribirTexto(Parametro("DescTermFin"))
            End If

            ' The group option is checked on the raw Parametro value "G", while the other two use
            ' the quoted ParametroSQL form.
            If Parametro("OpcionListar") = "G" Then
                Imp.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
                Imp.EscribirTexto(Parametro("DescTermIni"))
                Imp.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
                Imp.EscribirTexto(Parametro("DescTermFin"))
            End If


            If MostrarHoraImpresion Then
                Imp.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
            End If

            If iImpNumEmpNum Then
                iRetNum = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                Imp.EscribirTexto(Traduc(5897) & iRetNum.ToString)

            End If

            Imp.EscribirTexto(tVars.Ralla)

            ' The two heading lines are fixed-spaced text, so their alignment over the data
            ' columns depends on the lengths of the translated labels.
            Imp.EscribirTexto(Traduc(4265) & "          " & Traduc(6565) & "        Pax  " & Traduc(3777).ToUpper & "   " & Traduc(3723) & "    " & Traduc(5993))
            Imp.EscribirTexto("                                   " & Traduc(4959).ToUpper & " " & Traduc(6567) & " " & Traduc(6567) & " ")
            Imp.EscribirTexto(tVars.Ralla)

            Dim txVentaPLU As Decimal = 0
            Dim txCosteTeoPLU As Decimal = 0
            Dim txCosteRealPLU As Decimal = 0

            ' An empty filter returns every row, sorted by Cadena1 as text, so "10" sorts before
            ' "9".
            For Each DR As DataRow In tablaGeneral.Select("", "Cadena1")
                oDtGeneral = DR

                str1 = CapaUtil.zFormatStr.sString(oDtGeneral.Cadena1, 18, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                str2 = CapaUtil.zFormatStr.sDecimal(oDtGeneral.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 3, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                ' Three blank characters hold an empty column between the first and second numeric
                ' fields.
                str3 = "   "
                str4 = CapaUtil.zFormatStr.sDecimal(oDtGeneral.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 3, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                str5 = CapaUtil.zFormatStr.sDecimal(oDtGeneral.Numerico4, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 7, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                str6 = CapaUtil.zFormatStr.sDecimal(oDtGeneral.Numerico5, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                str7 = CapaUtil.zFormatStr.sDecimal(oDtGeneral.Numerico6, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 6, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                Imp.EscribirTexto(str1 & " " & str2 & " " & str3 & " " & str4 & " " & str5 & " " & str6 & " " & str7)

                ' Grand totals cover only the three money columns: Numerico4 with two decimals and
                ' Numerico5 and Numerico6 at width 6.
                txVentaPLU = txVentaPLU + oDtGeneral.Numerico4
                txCosteTeoPLU = txCosteTeoPLU + oDtGeneral.Numerico5
                txCosteRealPLU = txCosteRealPLU + oDtGeneral.Numerico6

            Next

            Imp.EscribirTexto(tVars.Ralla)

            ' Total lines use a 22-character label and an 11-character right-aligned value, 34
            ' characters in all. The first total leaves the decimals argument at its default,
            ' while the two cost totals pass 2.
            str1 = CapaUtil.zFormatStr.sString(Traduc(5898), 22, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            str2 = CapaUtil.zFormatStr.sDecimal(txVentaPLU, CapaUtil.zFormatStr.TipoDecimales.Basico, , True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(str1 & " " & str2)

            str1 = CapaUtil.zFormatStr.sString(Traduc(6568), 22, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            str2 = CapaUtil.zFormatStr.sDecimal(txCosteTeoPLU, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(str1 & " " & str2)

            str1 = CapaUtil.zFormatStr.sString(Traduc(6569), 22, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
            str2 = CapaUtil.zFormatStr.sDecimal(txCosteRealPLU, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            Imp.EscribirTexto(str1 & " " & str2)

            Imp.EscribirTexto(tVars.Ralla)

            Impresion = CapaUtil.zFormatStr.sString(Traduc(5900), tVars.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Impresion)

        End Sub
    End Class

End Class
